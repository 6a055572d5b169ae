<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualReceiptSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaSeleccionManualVto_SEPA", -1)
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Factura")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_BIC")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Estado_Recibos")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_IBAM_Anterior")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Cta_Corriente_Anterior")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_Cambio_Cuenta")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_cambio_Banco")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Mandato")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Fecha_Mandato")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Comunicar_Ref_Mandato")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Pais")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionada")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Serie = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Total_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RemittanceTypeEditor = New CapaUtil.TellaNoLabelFormat()
        Me.AccountEditor = New CapaUtil.TellaNoLabelFormat()
        Me.AccountLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.RemittanceTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Labelotrodatosdelempresa1 = New System.Windows.Forms.Label()
        Me.Cuenta_CorrienteLabel = New System.Windows.Forms.Label()
        Me.Forma_Pago = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.PaymentFormLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Forma_PagoLabel = New System.Windows.Forms.Label()
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Nif_ClienteLabel = New System.Windows.Forms.Label()
        Me.Nif_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Provincia_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Poblacion_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.CP_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion2_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Direccion1_Cliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Comercial = New CapaUtil.TellaNoLabelAsociado()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo_Cliente = New CapaUtil.TellaNoLabelFormat()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.InvoiceNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InvoiceNumberLabel = New System.Windows.Forms.Label()
        Me.ShowDataButton = New CapaUtil.TellaNoBotonClick()
        Me.FindInvoiceButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.SeriesValueLabel = New System.Windows.Forms.Label()
        Me.GoToInvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManagementDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.ReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReceiptGrid = New CapaUtil.TellaNoGrid()
        Me.DsFacturasC = New CapaDatos_Stocks.DsFacturasC()
        Me.TransferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManagementDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.GoToInvoiceButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 557)
        Me.PanelPie.Size = New System.Drawing.Size(988, 70)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ReceiptGrid)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 627)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ReceiptGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Serie)
        Me.Panel2.Controls.Add(Me.Total_Factura)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.RemittanceTypeEditor)
        Me.Panel2.Controls.Add(Me.AccountEditor)
        Me.Panel2.Controls.Add(Me.AccountLabel)
        Me.Panel2.Controls.Add(Me.RemittanceTypeLabel)
        Me.Panel2.Controls.Add(Me.Labelotrodatosdelempresa1)
        Me.Panel2.Controls.Add(Me.Cuenta_CorrienteLabel)
        Me.Panel2.Controls.Add(Me.Forma_Pago)
        Me.Panel2.Controls.Add(Me.Fecha_Factura)
        Me.Panel2.Controls.Add(Me.PaymentFormLabel)
        Me.Panel2.Controls.Add(Me.Forma_PagoLabel)
        Me.Panel2.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.Panel2.Controls.Add(Me.Nif_ClienteLabel)
        Me.Panel2.Controls.Add(Me.Nif_Cliente)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Provincia_Cliente)
        Me.Panel2.Controls.Add(Me.Poblacion_Cliente)
        Me.Panel2.Controls.Add(Me.CP_Cliente)
        Me.Panel2.Controls.Add(Me.Direccion2_Cliente)
        Me.Panel2.Controls.Add(Me.Direccion1_Cliente)
        Me.Panel2.Controls.Add(Me.Nombre_Comercial)
        Me.Panel2.Controls.Add(Me.Nombre_Fiscal)
        Me.Panel2.Controls.Add(Me.Codigo_Cliente)
        Me.Panel2.Controls.Add(Me.Codigo_ClienteLabel)
        Me.Panel2.Controls.Add(Me.InvoiceNumberEditor)
        Me.Panel2.Controls.Add(Me.InvoiceNumberLabel)
        Me.Panel2.Controls.Add(Me.ShowDataButton)
        Me.Panel2.Controls.Add(Me.FindInvoiceButton)
        Me.Panel2.Controls.Add(Me.SeriesLabel)
        Me.Panel2.Controls.Add(Me.BuscarSerie)
        Me.Panel2.Controls.Add(Me.SeriesValueLabel)
        Me.Panel2.Location = New System.Drawing.Point(7, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 291)
        Me.Panel2.TabIndex = 67
        '
        'Serie
        '
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(168, 18)
        Me.Serie.MaxLength = 6
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(85, 22)
        Me.Serie.TabIndex = 492
        '
        'Total_Factura
        '
        Me.Total_Factura.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Factura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Factura.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Total_Factura.Location = New System.Drawing.Point(168, 254)
        Me.Total_Factura.Name = "Total_Factura"
        Me.Total_Factura.Size = New System.Drawing.Size(134, 20)
        Me.Total_Factura.TabIndex = 491
        Me.Total_Factura.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total_Factura.Value = Nothing
        Me.Total_Factura.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Total_Factura.VerFechaLimite = New Date(CType(0, Long))
        Me.Total_Factura.VerMoneda = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(45, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 16)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "TOTAL FACTURA"
        '
        'RemittanceTypeEditor
        '
        Me.RemittanceTypeEditor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RemittanceTypeEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemittanceTypeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RemittanceTypeEditor.Location = New System.Drawing.Point(168, 173)
        Me.RemittanceTypeEditor.Name = "TipoRemesa"
        Me.RemittanceTypeEditor.Size = New System.Drawing.Size(50, 21)
        Me.RemittanceTypeEditor.TabIndex = 489
        Me.RemittanceTypeEditor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemittanceTypeEditor.Value = Nothing
        Me.RemittanceTypeEditor.VerFechaLimite = New Date(CType(0, Long))
        '
        'AccountEditor
        '
        Me.AccountEditor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AccountEditor.Location = New System.Drawing.Point(168, 146)
        Me.AccountEditor.Name = "Cta1"
        Me.AccountEditor.Size = New System.Drawing.Size(50, 21)
        Me.AccountEditor.TabIndex = 488
        Me.AccountEditor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountEditor.Value = Nothing
        Me.AccountEditor.VerFechaLimite = New Date(CType(0, Long))
        '
        'AccountLabel
        '
        Me.AccountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountLabel.cfg01_ControlEnlace = Nothing
        Me.AccountLabel.cfg02_TablaLectura = Nothing
        Me.AccountLabel.cfg03_ColumnaLectura = Nothing
        Me.AccountLabel.cfg04_ColumnaMostrar = Nothing
        Me.AccountLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AccountLabel.Location = New System.Drawing.Point(224, 146)
        Me.AccountLabel.Name = "Cta2"
        Me.AccountLabel.Size = New System.Drawing.Size(181, 20)
        Me.AccountLabel.TabIndex = 487
        Me.AccountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountLabel.UseMnemonic = False
        '
        'RemittanceTypeLabel
        '
        Me.RemittanceTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RemittanceTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemittanceTypeLabel.cfg01_ControlEnlace = Nothing
        Me.RemittanceTypeLabel.cfg02_TablaLectura = Nothing
        Me.RemittanceTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.RemittanceTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.RemittanceTypeLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RemittanceTypeLabel.Location = New System.Drawing.Point(224, 173)
        Me.RemittanceTypeLabel.Name = "LblTipoRemesa"
        Me.RemittanceTypeLabel.Size = New System.Drawing.Size(181, 20)
        Me.RemittanceTypeLabel.TabIndex = 484
        Me.RemittanceTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemittanceTypeLabel.UseMnemonic = False
        '
        'Labelotrodatosdelempresa1
        '
        Me.Labelotrodatosdelempresa1.AutoSize = True
        Me.Labelotrodatosdelempresa1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelotrodatosdelempresa1.Location = New System.Drawing.Point(45, 178)
        Me.Labelotrodatosdelempresa1.Name = "Tipo_RemesaLabel"
        Me.Labelotrodatosdelempresa1.Size = New System.Drawing.Size(81, 15)
        Me.Labelotrodatosdelempresa1.TabIndex = 481
        Me.Labelotrodatosdelempresa1.Text = "Tipo Remesa"
        '
        'Cuenta_CorrienteLabel
        '
        Me.Cuenta_CorrienteLabel.AutoSize = True
        Me.Cuenta_CorrienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuenta_CorrienteLabel.Location = New System.Drawing.Point(45, 151)
        Me.Cuenta_CorrienteLabel.Name = "Cuenta_CorrienteLabel"
        Me.Cuenta_CorrienteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Cuenta_CorrienteLabel.TabIndex = 480
        Me.Cuenta_CorrienteLabel.Text = "Cta. Corriente"
        '
        'Forma_Pago
        '
        Me.Forma_Pago.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Forma_Pago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Forma_Pago.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Forma_Pago.Location = New System.Drawing.Point(168, 119)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(50, 21)
        Me.Forma_Pago.TabIndex = 479
        Me.Forma_Pago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Forma_Pago.Value = Nothing
        Me.Forma_Pago.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha_Factura
        '
        Me.Fecha_Factura.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha_Factura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha_Factura.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fecha_Factura.Location = New System.Drawing.Point(168, 90)
        Me.Fecha_Factura.Name = "Fecha_Factura"
        Me.Fecha_Factura.Size = New System.Drawing.Size(134, 21)
        Me.Fecha_Factura.TabIndex = 478
        Me.Fecha_Factura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fecha_Factura.Value = Nothing
        Me.Fecha_Factura.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentFormLabel
        '
        Me.PaymentFormLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentFormLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentFormLabel.cfg01_ControlEnlace = Nothing
        Me.PaymentFormLabel.cfg02_TablaLectura = Nothing
        Me.PaymentFormLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentFormLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentFormLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentFormLabel.Location = New System.Drawing.Point(224, 119)
        Me.PaymentFormLabel.Name = "LblFP"
        Me.PaymentFormLabel.Size = New System.Drawing.Size(181, 20)
        Me.PaymentFormLabel.TabIndex = 477
        Me.PaymentFormLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentFormLabel.UseMnemonic = False
        '
        'Forma_PagoLabel
        '
        Me.Forma_PagoLabel.AutoSize = True
        Me.Forma_PagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma_PagoLabel.Location = New System.Drawing.Point(45, 124)
        Me.Forma_PagoLabel.Name = "Forma_PagoLabel"
        Me.Forma_PagoLabel.Size = New System.Drawing.Size(47, 15)
        Me.Forma_PagoLabel.TabIndex = 476
        Me.Forma_PagoLabel.Text = "F. Pago"
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.AutoSize = True
        Me.Fecha_AlbaranLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(45, 93)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(65, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 475
        Me.Fecha_AlbaranLabel.Text = "Fecha Fra."
        '
        'Nif_ClienteLabel
        '
        Me.Nif_ClienteLabel.AutoSize = True
        Me.Nif_ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_ClienteLabel.Location = New System.Drawing.Point(751, 93)
        Me.Nif_ClienteLabel.Name = "Nif_ClienteLabel"
        Me.Nif_ClienteLabel.Size = New System.Drawing.Size(32, 15)
        Me.Nif_ClienteLabel.TabIndex = 473
        Me.Nif_ClienteLabel.Text = "N.I.F."
        '
        'Nif_Cliente
        '
        Me.Nif_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nif_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nif_Cliente.cfg01_ControlEnlace = Nothing
        Me.Nif_Cliente.cfg02_TablaLectura = Nothing
        Me.Nif_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Nif_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Nif_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Nif_Cliente.Location = New System.Drawing.Point(821, 90)
        Me.Nif_Cliente.Name = "Nif_Cliente"
        Me.Nif_Cliente.Size = New System.Drawing.Size(111, 20)
        Me.Nif_Cliente.TabIndex = 474
        Me.Nif_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nif_Cliente.UseMnemonic = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(453, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 15)
        Me.Label14.TabIndex = 472
        Me.Label14.Text = "Nombre"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(453, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 15)
        Me.Label15.TabIndex = 471
        Me.Label15.Text = "Provincia"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(453, 227)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 15)
        Me.Label17.TabIndex = 470
        Me.Label17.Text = "C. Postal"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(453, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 15)
        Me.Label18.TabIndex = 469
        Me.Label18.Text = "Dirección"
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(547, 254)
        Me.Provincia_Cliente.Name = "Provincia_Cliente"
        Me.Provincia_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Provincia_Cliente.TabIndex = 468
        Me.Provincia_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Provincia_Cliente.UseMnemonic = False
        '
        'Poblacion_Cliente
        '
        Me.Poblacion_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Poblacion_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Poblacion_Cliente.cfg01_ControlEnlace = Nothing
        Me.Poblacion_Cliente.cfg02_TablaLectura = Nothing
        Me.Poblacion_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(661, 226)
        Me.Poblacion_Cliente.Name = "Poblacion_Cliente"
        Me.Poblacion_Cliente.Size = New System.Drawing.Size(271, 20)
        Me.Poblacion_Cliente.TabIndex = 467
        Me.Poblacion_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Poblacion_Cliente.UseMnemonic = False
        '
        'CP_Cliente
        '
        Me.CP_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CP_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CP_Cliente.cfg01_ControlEnlace = Nothing
        Me.CP_Cliente.cfg02_TablaLectura = Nothing
        Me.CP_Cliente.cfg03_ColumnaLectura = Nothing
        Me.CP_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.CP_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CP_Cliente.Location = New System.Drawing.Point(547, 226)
        Me.CP_Cliente.Name = "CP_Cliente"
        Me.CP_Cliente.Size = New System.Drawing.Size(108, 20)
        Me.CP_Cliente.TabIndex = 466
        Me.CP_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CP_Cliente.UseMnemonic = False
        '
        'Direccion2_Cliente
        '
        Me.Direccion2_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion2_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion2_Cliente.cfg01_ControlEnlace = Nothing
        Me.Direccion2_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion2_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(547, 200)
        Me.Direccion2_Cliente.Name = "Direccion2_Cliente"
        Me.Direccion2_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion2_Cliente.TabIndex = 465
        Me.Direccion2_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion2_Cliente.UseMnemonic = False
        '
        'Direccion1_Cliente
        '
        Me.Direccion1_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Direccion1_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Direccion1_Cliente.cfg01_ControlEnlace = Nothing
        Me.Direccion1_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion1_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(547, 173)
        Me.Direccion1_Cliente.Name = "Direccion1_Cliente"
        Me.Direccion1_Cliente.Size = New System.Drawing.Size(385, 20)
        Me.Direccion1_Cliente.TabIndex = 464
        Me.Direccion1_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Direccion1_Cliente.UseMnemonic = False
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Comercial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Comercial.cfg01_ControlEnlace = Nothing
        Me.Nombre_Comercial.cfg02_TablaLectura = Nothing
        Me.Nombre_Comercial.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Comercial.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Nombre_Comercial.Location = New System.Drawing.Point(547, 146)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(385, 20)
        Me.Nombre_Comercial.TabIndex = 463
        Me.Nombre_Comercial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Comercial.UseMnemonic = False
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre_Fiscal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre_Fiscal.cfg01_ControlEnlace = Nothing
        Me.Nombre_Fiscal.cfg02_TablaLectura = Nothing
        Me.Nombre_Fiscal.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Fiscal.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(547, 119)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(385, 20)
        Me.Nombre_Fiscal.TabIndex = 462
        Me.Nombre_Fiscal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre_Fiscal.UseMnemonic = False
        '
        'Codigo_Cliente
        '
        Me.Codigo_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Codigo_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(547, 90)
        Me.Codigo_Cliente.Name = "Codigo_Cliente"
        Me.Codigo_Cliente.Size = New System.Drawing.Size(67, 21)
        Me.Codigo_Cliente.TabIndex = 461
        Me.Codigo_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Codigo_Cliente.Value = Nothing
        Me.Codigo_Cliente.VerFechaLimite = New Date(CType(0, Long))
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.AutoSize = True
        Me.Codigo_ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(453, 93)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(88, 15)
        Me.Codigo_ClienteLabel.TabIndex = 460
        Me.Codigo_ClienteLabel.Text = "Código Cliente"
        '
        'InvoiceNumberEditor
        '
        Me.InvoiceNumberEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InvoiceNumberEditor.Location = New System.Drawing.Point(168, 46)
        Me.InvoiceNumberEditor.Name = "NumFactura"
        Me.InvoiceNumberEditor.Size = New System.Drawing.Size(85, 22)
        Me.InvoiceNumberEditor.TabIndex = 71
        Me.InvoiceNumberEditor.Value = Nothing
        '
        'InvoiceNumberLabel
        '
        Me.InvoiceNumberLabel.AutoSize = True
        Me.InvoiceNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberLabel.Location = New System.Drawing.Point(45, 49)
        Me.InvoiceNumberLabel.Name = "Label6"
        Me.InvoiceNumberLabel.Size = New System.Drawing.Size(115, 15)
        Me.InvoiceNumberLabel.TabIndex = 72
        Me.InvoiceNumberLabel.Text = "Número de Factura"
        '
        'ShowDataButton
        '
        Me.ShowDataButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowDataButton.CausesValidation = False
        Me.ShowDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowDataButton.Location = New System.Drawing.Point(794, 18)
        Me.ShowDataButton.Name = "Cargar"
        Me.ShowDataButton.Size = New System.Drawing.Size(138, 50)
        Me.ShowDataButton.TabIndex = 69
        Me.ShowDataButton.TabStop = False
        Me.ShowDataButton.Text = "Mostrar Datos"
        Me.ShowDataButton.UseVisualStyleBackColor = True
        '
        'FindInvoiceButton
        '
        Me.FindInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.FindInvoiceButton.CausesValidation = False
        Me.FindInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindInvoiceButton.Location = New System.Drawing.Point(259, 46)
        Me.FindInvoiceButton.Name = "BuscarFactura"
        Me.FindInvoiceButton.Size = New System.Drawing.Size(43, 22)
        Me.FindInvoiceButton.TabIndex = 73
        Me.FindInvoiceButton.TabStop = False
        Me.FindInvoiceButton.Text = ". . ."
        Me.FindInvoiceButton.UseVisualStyleBackColor = False
        '
        'SeriesLabel
        '
        Me.SeriesLabel.AutoSize = True
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(45, 21)
        Me.SeriesLabel.Name = "Fecha_CaducidadLabel"
        Me.SeriesLabel.Size = New System.Drawing.Size(37, 15)
        Me.SeriesLabel.TabIndex = 23
        Me.SeriesLabel.Text = "Serie"
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(259, 18)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(43, 22)
        Me.BuscarSerie.TabIndex = 53
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = ". . ."
        Me.BuscarSerie.UseVisualStyleBackColor = False
        '
        'SeriesValueLabel
        '
        Me.SeriesValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesValueLabel.Location = New System.Drawing.Point(308, 18)
        Me.SeriesValueLabel.Name = "LabelSerie"
        Me.SeriesValueLabel.Size = New System.Drawing.Size(342, 22)
        Me.SeriesValueLabel.TabIndex = 54
        Me.SeriesValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoToInvoiceButton
        '
        Me.GoToInvoiceButton.Appearance = Appearance68
        Me.GoToInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.GoToInvoiceButton.ConHover = True
        Me.GoToInvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GoToInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoToInvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.GoToInvoiceButton.Image = Nothing
        Me.GoToInvoiceButton.Location = New System.Drawing.Point(415, 15)
        Me.GoToInvoiceButton.Name = "IrFactura"
        Me.GoToInvoiceButton.PressedAppearance = Appearance68
        Me.GoToInvoiceButton.Size = New System.Drawing.Size(157, 39)
        Me.GoToInvoiceButton.TabIndex = 71
        Me.GoToInvoiceButton.Text = "Consultar Factura"
        Me.GoToInvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GoToInvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance40
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(744, 15)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance40
        Me.AcceptButton.Size = New System.Drawing.Size(157, 39)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar y Salir"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance41
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(86, 15)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance41
        Me.CancelButton.Size = New System.Drawing.Size(157, 39)
        Me.CancelButton.TabIndex = 69
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ManagementDataSet
        '
        Me.ManagementDataSet.DataSetName = "DsFacturasGestion"
        Me.ManagementDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReceiptBindingSource
        '
        Me.ReceiptBindingSource.DataMember = "VistaSeleccionManualVto_SEPA"
        Me.ReceiptBindingSource.DataSource = Me.ManagementDataSet
        '
        'ReceiptGrid
        '
        Me.ReceiptGrid.ArribaAbajo = False
        Me.ReceiptGrid.AsignarLayoutEdicion = True
        Me.ReceiptGrid.AsignarLayoutLectura = False
        Me.ReceiptGrid.BloquearEdicion = False
        Me.ReceiptGrid.DataSource = Me.ReceiptBindingSource
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReceiptGrid.DisplayLayout.Appearance = Appearance42
        UltraGridColumn109.Header.VisiblePosition = 0
        UltraGridColumn82.Header.VisiblePosition = 1
        UltraGridColumn110.Header.VisiblePosition = 2
        UltraGridColumn111.Header.VisiblePosition = 3
        UltraGridColumn2.Header.VisiblePosition = 4
        UltraGridColumn3.Header.VisiblePosition = 5
        UltraGridColumn4.Header.VisiblePosition = 6
        UltraGridColumn5.Header.VisiblePosition = 7
        UltraGridColumn6.Header.VisiblePosition = 8
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn9.Header.VisiblePosition = 11
        UltraGridColumn10.Header.VisiblePosition = 12
        UltraGridColumn11.Header.VisiblePosition = 13
        UltraGridColumn12.Header.VisiblePosition = 14
        UltraGridColumn13.Header.VisiblePosition = 15
        UltraGridColumn14.Header.VisiblePosition = 16
        UltraGridColumn15.Header.VisiblePosition = 17
        UltraGridColumn16.Header.VisiblePosition = 18
        UltraGridColumn17.Header.VisiblePosition = 19
        UltraGridColumn18.Header.VisiblePosition = 20
        UltraGridColumn19.Header.VisiblePosition = 21
        UltraGridColumn20.Header.VisiblePosition = 22
        UltraGridColumn21.Header.VisiblePosition = 23
        UltraGridColumn22.Header.VisiblePosition = 24
        UltraGridColumn23.Header.VisiblePosition = 25
        UltraGridColumn24.Header.VisiblePosition = 26
        UltraGridColumn25.Header.VisiblePosition = 27
        UltraGridColumn26.Header.VisiblePosition = 28
        UltraGridColumn27.Header.VisiblePosition = 29
        UltraGridColumn28.Header.VisiblePosition = 30
        UltraGridColumn29.Header.VisiblePosition = 31
        UltraGridColumn30.Header.VisiblePosition = 32
        UltraGridColumn31.Header.VisiblePosition = 33
        UltraGridColumn32.Header.VisiblePosition = 34
        UltraGridColumn33.Header.VisiblePosition = 35
        UltraGridColumn1.Header.VisiblePosition = 36
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn109, UltraGridColumn82, UltraGridColumn110, UltraGridColumn111, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn1})
        Me.ReceiptGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ReceiptGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReceiptGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance43.ForeColor = System.Drawing.Color.Black
        Me.ReceiptGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.White
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReceiptGrid.DisplayLayout.Override.FixedRowAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReceiptGrid.DisplayLayout.Override.HeaderAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ReceiptGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReceiptGrid.DisplayLayout.Override.RowAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ReceiptGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance48
        Appearance49.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance51
        Me.ReceiptGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ReceiptGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptGrid.Location = New System.Drawing.Point(7, 305)
        Me.ReceiptGrid.Name = "Grid"
        Me.ReceiptGrid.Size = New System.Drawing.Size(978, 246)
        Me.ReceiptGrid.TabIndex = 69
        '
        'DsFacturasC
        '
        Me.DsFacturasC.DataSetName = "DsFacturasC"
        Me.DsFacturasC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransferBindingSource
        '
        Me.TransferBindingSource.DataMember = "VistaTransferenciasCompras"
        Me.TransferBindingSource.DataSource = Me.DsFacturasC
        '
        'ManualReceiptSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 627)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSeleccionManualVtoSEPA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SELECCIÓN MANUAL DE RECIBOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManagementDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents InvoiceNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InvoiceNumberLabel As Label
    Friend WithEvents ShowDataButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FindInvoiceButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesLabel As Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesValueLabel As Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Nif_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Provincia_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Poblacion_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents CP_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion2_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Direccion1_Cliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Comercial As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Nombre_Fiscal As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Cliente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RemittanceTypeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Fecha_Factura As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentFormLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RemittanceTypeEditor As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AccountEditor As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AccountLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Total_Factura As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GoToInvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManagementDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents Serie As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Private WithEvents Label4 As Label
    Private WithEvents Labelotrodatosdelempresa1 As Label
    Private WithEvents Cuenta_CorrienteLabel As Label
    Private WithEvents Forma_PagoLabel As Label
    Private WithEvents Fecha_AlbaranLabel As Label
    Private WithEvents Nif_ClienteLabel As Label
    Private WithEvents Label14 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Codigo_ClienteLabel As Label
    Friend WithEvents ReceiptBindingSource As BindingSource
    Friend WithEvents DsFacturasC As CapaDatos_Stocks.DsFacturasC
    Friend WithEvents TransferBindingSource As BindingSource
    Private WithEvents Focus As CapaUtil.zClsFoco
    Friend WithEvents ReceiptGrid As CapaUtil.TellaNoGrid
End Class
