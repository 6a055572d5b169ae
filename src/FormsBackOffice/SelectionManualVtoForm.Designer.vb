<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionManualVtoForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaSeleccionManualVto", -1)
        Dim UltraGridColumn800 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn801 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim UltraGridColumn802 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn803 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn804 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn805 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim UltraGridColumn806 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim UltraGridColumn807 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim UltraGridColumn808 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim UltraGridColumn809 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn810 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn811 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devolucion")
        Dim UltraGridColumn812 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Devolucion")
        Dim UltraGridColumn813 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn814 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn815 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn816 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Factura")
        Dim UltraGridColumn817 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn818 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn819 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn820 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn821 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn822 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn823 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn824 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn825 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn826 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif_Cliente")
        Dim UltraGridColumn827 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccionada")
        Dim UltraGridColumn828 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Serie = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Total_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RemittanceType = New CapaUtil.TellaNoLabelFormat()
        Me.FirstAccount = New CapaUtil.TellaNoLabelFormat()
        Me.SecondAccount = New CapaUtil.TellaNoLabelAsociado()
        Me.RemittanceTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Tipo_RemesaLabel = New System.Windows.Forms.Label()
        Me.Cuenta_CorrienteLabel = New System.Windows.Forms.Label()
        Me.Forma_Pago = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_Factura = New CapaUtil.TellaNoLabelFormat()
        Me.PaymentMethodLabel = New CapaUtil.TellaNoLabelAsociado()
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
        Me.InvoiceNumber = New CapaUtil.TellaNoEditorNumerico()
        Me.InvoiceNumberCaption = New System.Windows.Forms.Label()
        Me.ShowData = New CapaUtil.TellaNoBotonClick()
        Me.FindInvoice = New CapaUtil.TellaNoBotonClick()
        Me.SerieCaption = New System.Windows.Forms.Label()
        Me.BuscarSerie = New CapaUtil.TellaNoBotonClick()
        Me.SerieDisplay = New System.Windows.Forms.Label()
        Me.GoToInvoice = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptAction = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelAction = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceDataSetInstance = New CapaDatos_Gestion.DsFacturasGestion()
        Me.InvoiceBindingSourceInstance = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataSetInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSourceInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.GoToInvoice)
        Me.PanelPie.Controls.Add(Me.AcceptAction)
        Me.PanelPie.Controls.Add(Me.CancelAction)
        Me.PanelPie.Location = New System.Drawing.Point(0, 558)
        Me.PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 627)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Grid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Serie)
        Me.Panel2.Controls.Add(Me.Total_Factura)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.RemittanceType)
        Me.Panel2.Controls.Add(Me.FirstAccount)
        Me.Panel2.Controls.Add(Me.SecondAccount)
        Me.Panel2.Controls.Add(Me.RemittanceTypeLabel)
        Me.Panel2.Controls.Add(Me.Tipo_RemesaLabel)
        Me.Panel2.Controls.Add(Me.Cuenta_CorrienteLabel)
        Me.Panel2.Controls.Add(Me.Forma_Pago)
        Me.Panel2.Controls.Add(Me.Fecha_Factura)
        Me.Panel2.Controls.Add(Me.PaymentMethodLabel)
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
        Me.Panel2.Controls.Add(Me.InvoiceNumber)
        Me.Panel2.Controls.Add(Me.InvoiceNumberCaption)
        Me.Panel2.Controls.Add(Me.ShowData)
        Me.Panel2.Controls.Add(Me.FindInvoice)
        Me.Panel2.Controls.Add(Me.SerieCaption)
        Me.Panel2.Controls.Add(Me.BuscarSerie)
        Me.Panel2.Controls.Add(Me.SerieDisplay)
        Me.Panel2.Location = New System.Drawing.Point(7, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(969, 291)
        Me.Panel2.TabIndex = 67
        '
        'Serie
        '
        Me.Serie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie.Location = New System.Drawing.Point(157, 18)
        Me.Serie.MaxLength = 6
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(85, 22)
        Me.Serie.TabIndex = 492
        '
        'Total_Factura
        '
        Me.Total_Factura.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total_Factura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Total_Factura.Location = New System.Drawing.Point(157, 254)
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
        Me.Label4.Location = New System.Drawing.Point(34, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 16)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "TOTAL FACTURA"
        '
        'RemittanceType
        '
        Me.RemittanceType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RemittanceType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemittanceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RemittanceType.Location = New System.Drawing.Point(157, 173)
        Me.RemittanceType.Name = "TipoRemesa"
        Me.RemittanceType.Size = New System.Drawing.Size(50, 21)
        Me.RemittanceType.TabIndex = 489
        Me.RemittanceType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemittanceType.Value = Nothing
        Me.RemittanceType.VerFechaLimite = New Date(CType(0, Long))
        '
        'FirstAccount
        '
        Me.FirstAccount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FirstAccount.Location = New System.Drawing.Point(157, 146)
        Me.FirstAccount.Name = "Cta1"
        Me.FirstAccount.Size = New System.Drawing.Size(50, 21)
        Me.FirstAccount.TabIndex = 488
        Me.FirstAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FirstAccount.Value = Nothing
        Me.FirstAccount.VerFechaLimite = New Date(CType(0, Long))
        '
        'SecondAccount
        '
        Me.SecondAccount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondAccount.Cfg01_ControlEnlace = Nothing
        Me.SecondAccount.cfg02_TablaLectura = Nothing
        Me.SecondAccount.cfg03_ColumnaLectura = Nothing
        Me.SecondAccount.cfg04_ColumnaMostrar = Nothing
        Me.SecondAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SecondAccount.Location = New System.Drawing.Point(213, 146)
        Me.SecondAccount.Name = "Cta2"
        Me.SecondAccount.Size = New System.Drawing.Size(181, 20)
        Me.SecondAccount.TabIndex = 487
        Me.SecondAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SecondAccount.UseMnemonic = False
        '
        'RemittanceTypeLabel
        '
        Me.RemittanceTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RemittanceTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemittanceTypeLabel.Cfg01_ControlEnlace = Nothing
        Me.RemittanceTypeLabel.cfg02_TablaLectura = Nothing
        Me.RemittanceTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.RemittanceTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.RemittanceTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RemittanceTypeLabel.Location = New System.Drawing.Point(213, 173)
        Me.RemittanceTypeLabel.Name = "LblTipoRemesa"
        Me.RemittanceTypeLabel.Size = New System.Drawing.Size(181, 20)
        Me.RemittanceTypeLabel.TabIndex = 484
        Me.RemittanceTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemittanceTypeLabel.UseMnemonic = False
        '
        'Tipo_RemesaLabel
        '
        Me.Tipo_RemesaLabel.AutoSize = True
        Me.Tipo_RemesaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_RemesaLabel.Location = New System.Drawing.Point(34, 178)
        Me.Tipo_RemesaLabel.Name = "Tipo_RemesaLabel"
        Me.Tipo_RemesaLabel.Size = New System.Drawing.Size(81, 15)
        Me.Tipo_RemesaLabel.TabIndex = 481
        Me.Tipo_RemesaLabel.Text = "Tipo Remesa"
        '
        'Cuenta_CorrienteLabel
        '
        Me.Cuenta_CorrienteLabel.AutoSize = True
        Me.Cuenta_CorrienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cuenta_CorrienteLabel.Location = New System.Drawing.Point(34, 151)
        Me.Cuenta_CorrienteLabel.Name = "Cuenta_CorrienteLabel"
        Me.Cuenta_CorrienteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Cuenta_CorrienteLabel.TabIndex = 480
        Me.Cuenta_CorrienteLabel.Text = "Cta. Corriente"
        '
        'Forma_Pago
        '
        Me.Forma_Pago.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Forma_Pago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Forma_Pago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Forma_Pago.Location = New System.Drawing.Point(157, 119)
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
        Me.Fecha_Factura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_Factura.Location = New System.Drawing.Point(157, 90)
        Me.Fecha_Factura.Name = "Fecha_Factura"
        Me.Fecha_Factura.Size = New System.Drawing.Size(134, 21)
        Me.Fecha_Factura.TabIndex = 478
        Me.Fecha_Factura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fecha_Factura.Value = Nothing
        Me.Fecha_Factura.VerFechaLimite = New Date(CType(0, Long))
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodLabel.cfg02_TablaLectura = Nothing
        Me.PaymentMethodLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentMethodLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(213, 119)
        Me.PaymentMethodLabel.Name = "LblFP"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(181, 20)
        Me.PaymentMethodLabel.TabIndex = 477
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentMethodLabel.UseMnemonic = False
        '
        'Forma_PagoLabel
        '
        Me.Forma_PagoLabel.AutoSize = True
        Me.Forma_PagoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma_PagoLabel.Location = New System.Drawing.Point(34, 124)
        Me.Forma_PagoLabel.Name = "Forma_PagoLabel"
        Me.Forma_PagoLabel.Size = New System.Drawing.Size(47, 15)
        Me.Forma_PagoLabel.TabIndex = 476
        Me.Forma_PagoLabel.Text = "F. Pago"
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.AutoSize = True
        Me.Fecha_AlbaranLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(34, 93)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(65, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 475
        Me.Fecha_AlbaranLabel.Text = "Fecha Fra."
        '
        'Nif_ClienteLabel
        '
        Me.Nif_ClienteLabel.AutoSize = True
        Me.Nif_ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_ClienteLabel.Location = New System.Drawing.Point(740, 93)
        Me.Nif_ClienteLabel.Name = "Nif_ClienteLabel"
        Me.Nif_ClienteLabel.Size = New System.Drawing.Size(32, 15)
        Me.Nif_ClienteLabel.TabIndex = 473
        Me.Nif_ClienteLabel.Text = "N.I.F."
        '
        'Nif_Cliente
        '
        Me.Nif_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nif_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nif_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Nif_Cliente.cfg02_TablaLectura = Nothing
        Me.Nif_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Nif_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Nif_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nif_Cliente.Location = New System.Drawing.Point(810, 90)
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
        Me.Label14.Location = New System.Drawing.Point(442, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 15)
        Me.Label14.TabIndex = 472
        Me.Label14.Text = "Nombre"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(442, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 15)
        Me.Label15.TabIndex = 471
        Me.Label15.Text = "Provincia"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(442, 227)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 15)
        Me.Label17.TabIndex = 470
        Me.Label17.Text = "C. Postal"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(442, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 15)
        Me.Label18.TabIndex = 469
        Me.Label18.Text = "Dirección"
        '
        'Provincia_Cliente
        '
        Me.Provincia_Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Provincia_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Provincia_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Provincia_Cliente.cfg02_TablaLectura = Nothing
        Me.Provincia_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Provincia_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Provincia_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Provincia_Cliente.Location = New System.Drawing.Point(536, 254)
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
        Me.Poblacion_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Poblacion_Cliente.cfg02_TablaLectura = Nothing
        Me.Poblacion_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Poblacion_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Poblacion_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Poblacion_Cliente.Location = New System.Drawing.Point(650, 226)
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
        Me.CP_Cliente.Cfg01_ControlEnlace = Nothing
        Me.CP_Cliente.cfg02_TablaLectura = Nothing
        Me.CP_Cliente.cfg03_ColumnaLectura = Nothing
        Me.CP_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.CP_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CP_Cliente.Location = New System.Drawing.Point(536, 226)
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
        Me.Direccion2_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion2_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion2_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion2_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion2_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion2_Cliente.Location = New System.Drawing.Point(536, 200)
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
        Me.Direccion1_Cliente.Cfg01_ControlEnlace = Nothing
        Me.Direccion1_Cliente.cfg02_TablaLectura = Nothing
        Me.Direccion1_Cliente.cfg03_ColumnaLectura = Nothing
        Me.Direccion1_Cliente.cfg04_ColumnaMostrar = Nothing
        Me.Direccion1_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Direccion1_Cliente.Location = New System.Drawing.Point(536, 173)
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
        Me.Nombre_Comercial.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Comercial.cfg02_TablaLectura = Nothing
        Me.Nombre_Comercial.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Comercial.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Comercial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Comercial.Location = New System.Drawing.Point(536, 146)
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
        Me.Nombre_Fiscal.Cfg01_ControlEnlace = Nothing
        Me.Nombre_Fiscal.cfg02_TablaLectura = Nothing
        Me.Nombre_Fiscal.cfg03_ColumnaLectura = Nothing
        Me.Nombre_Fiscal.cfg04_ColumnaMostrar = Nothing
        Me.Nombre_Fiscal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(536, 119)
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
        Me.Codigo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo_Cliente.Location = New System.Drawing.Point(536, 90)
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
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(442, 93)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(88, 15)
        Me.Codigo_ClienteLabel.TabIndex = 460
        Me.Codigo_ClienteLabel.Text = "Código Cliente"
        '
        'InvoiceNumber
        '
        Me.InvoiceNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InvoiceNumber.Location = New System.Drawing.Point(157, 46)
        Me.InvoiceNumber.Name = "NumFactura"
        Me.InvoiceNumber.Size = New System.Drawing.Size(85, 22)
        Me.InvoiceNumber.TabIndex = 71
        Me.InvoiceNumber.Value = Nothing
        '
        'InvoiceNumberCaption
        '
        Me.InvoiceNumberCaption.AutoSize = True
        Me.InvoiceNumberCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberCaption.Location = New System.Drawing.Point(34, 49)
        Me.InvoiceNumberCaption.Name = "Label6"
        Me.InvoiceNumberCaption.Size = New System.Drawing.Size(115, 15)
        Me.InvoiceNumberCaption.TabIndex = 72
        Me.InvoiceNumberCaption.Text = "Número de Factura"
        '
        'ShowData
        '
        Me.ShowData.BackColor = System.Drawing.Color.Transparent
        Me.ShowData.CausesValidation = False
        Me.ShowData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowData.Location = New System.Drawing.Point(783, 18)
        Me.ShowData.Name = "Cargar"
        Me.ShowData.Size = New System.Drawing.Size(138, 27)
        Me.ShowData.TabIndex = 69
        Me.ShowData.TabStop = False
        Me.ShowData.Text = "Mostrar Datos"
        Me.ShowData.UseVisualStyleBackColor = True
        '
        'FindInvoice
        '
        Me.FindInvoice.BackColor = System.Drawing.Color.Transparent
        Me.FindInvoice.CausesValidation = False
        Me.FindInvoice.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindInvoice.Location = New System.Drawing.Point(248, 46)
        Me.FindInvoice.Name = "BuscarFactura"
        Me.FindInvoice.Size = New System.Drawing.Size(43, 22)
        Me.FindInvoice.TabIndex = 73
        Me.FindInvoice.TabStop = False
        Me.FindInvoice.Text = ". . ."
        Me.FindInvoice.UseVisualStyleBackColor = False
        '
        'SerieCaption
        '
        Me.SerieCaption.AutoSize = True
        Me.SerieCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieCaption.Location = New System.Drawing.Point(34, 21)
        Me.SerieCaption.Name = "Fecha_CaducidadLabel"
        Me.SerieCaption.Size = New System.Drawing.Size(37, 15)
        Me.SerieCaption.TabIndex = 23
        Me.SerieCaption.Text = "Serie"
        '
        'BuscarSerie
        '
        Me.BuscarSerie.BackColor = System.Drawing.Color.Transparent
        Me.BuscarSerie.CausesValidation = False
        Me.BuscarSerie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarSerie.Location = New System.Drawing.Point(248, 18)
        Me.BuscarSerie.Name = "BuscarSerie"
        Me.BuscarSerie.Size = New System.Drawing.Size(43, 22)
        Me.BuscarSerie.TabIndex = 53
        Me.BuscarSerie.TabStop = False
        Me.BuscarSerie.Text = ". . ."
        Me.BuscarSerie.UseVisualStyleBackColor = False
        '
        'SerieDisplay
        '
        Me.SerieDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SerieDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SerieDisplay.Location = New System.Drawing.Point(297, 18)
        Me.SerieDisplay.Name = "LabelSerie"
        Me.SerieDisplay.Size = New System.Drawing.Size(342, 22)
        Me.SerieDisplay.TabIndex = 54
        Me.SerieDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoToInvoice
        '
        Me.GoToInvoice.Appearance = Appearance4
        Me.GoToInvoice.BackColor = System.Drawing.Color.Transparent
        Me.GoToInvoice.ConHover = True
        Me.GoToInvoice.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GoToInvoice.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoToInvoice.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.GoToInvoice.Image = Nothing
        Me.GoToInvoice.Location = New System.Drawing.Point(416, 14)
        Me.GoToInvoice.Name = "IrFactura"
        Me.GoToInvoice.PressedAppearance = Appearance4
        Me.GoToInvoice.Size = New System.Drawing.Size(155, 39)
        Me.GoToInvoice.TabIndex = 71
        Me.GoToInvoice.Text = "Consultar Factura"
        Me.GoToInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GoToInvoice.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'AcceptAction
        '
        Me.AcceptAction.Appearance = Appearance5
        Me.AcceptAction.BackColor = System.Drawing.Color.Transparent
        Me.AcceptAction.ConHover = True
        Me.AcceptAction.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptAction.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptAction.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptAction.Image = Nothing
        Me.AcceptAction.Location = New System.Drawing.Point(773, 14)
        Me.AcceptAction.Name = "Aceptar"
        Me.AcceptAction.PressedAppearance = Appearance5
        Me.AcceptAction.Size = New System.Drawing.Size(155, 39)
        Me.AcceptAction.TabIndex = 70
        Me.AcceptAction.Text = "Aceptar y Salir"
        Me.AcceptAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptAction.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelAction
        '
        Me.CancelAction.Appearance = Appearance1
        Me.CancelAction.BackColor = System.Drawing.Color.Transparent
        Me.CancelAction.ConHover = True
        Me.CancelAction.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelAction.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelAction.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.CancelAction.Image = Nothing
        Me.CancelAction.Location = New System.Drawing.Point(59, 14)
        Me.CancelAction.Name = "Cancelar"
        Me.CancelAction.PressedAppearance = Appearance1
        Me.CancelAction.Size = New System.Drawing.Size(155, 39)
        Me.CancelAction.TabIndex = 69
        Me.CancelAction.Text = "Cancelar"
        Me.CancelAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelAction.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'InvoiceDataSetInstance
        '
        Me.InvoiceDataSetInstance.DataSetName = "DsFacturasGestion"
        Me.InvoiceDataSetInstance.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSourceInstance
        '
        Me.InvoiceBindingSourceInstance.DataMember = "VistaSeleccionManualVto"
        Me.InvoiceBindingSourceInstance.DataSource = Me.InvoiceDataSetInstance
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.InvoiceBindingSourceInstance
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn800.Header.VisiblePosition = 0
        UltraGridColumn801.Header.VisiblePosition = 1
        UltraGridColumn802.Header.VisiblePosition = 2
        UltraGridColumn803.Header.VisiblePosition = 3
        UltraGridColumn804.Header.VisiblePosition = 4
        UltraGridColumn805.Header.VisiblePosition = 5
        UltraGridColumn806.Header.VisiblePosition = 6
        UltraGridColumn807.Header.VisiblePosition = 7
        UltraGridColumn808.Header.VisiblePosition = 8
        UltraGridColumn809.Header.VisiblePosition = 9
        UltraGridColumn810.Header.VisiblePosition = 10
        UltraGridColumn811.Header.VisiblePosition = 11
        UltraGridColumn812.Header.VisiblePosition = 12
        UltraGridColumn813.Header.VisiblePosition = 13
        UltraGridColumn814.Header.VisiblePosition = 14
        UltraGridColumn815.Header.VisiblePosition = 15
        UltraGridColumn816.Header.VisiblePosition = 16
        UltraGridColumn817.Header.VisiblePosition = 17
        UltraGridColumn818.Header.VisiblePosition = 18
        UltraGridColumn819.Header.VisiblePosition = 19
        UltraGridColumn820.Header.VisiblePosition = 20
        UltraGridColumn821.Header.VisiblePosition = 21
        UltraGridColumn822.Header.VisiblePosition = 22
        UltraGridColumn823.Header.VisiblePosition = 23
        UltraGridColumn824.Header.VisiblePosition = 24
        UltraGridColumn825.Header.VisiblePosition = 25
        UltraGridColumn826.Header.VisiblePosition = 26
        UltraGridColumn827.Header.VisiblePosition = 27
        UltraGridColumn828.Header.VisiblePosition = 28
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn800, UltraGridColumn801, UltraGridColumn802, UltraGridColumn803, UltraGridColumn804, UltraGridColumn805, UltraGridColumn806, UltraGridColumn807, UltraGridColumn808, UltraGridColumn809, UltraGridColumn810, UltraGridColumn811, UltraGridColumn812, UltraGridColumn813, UltraGridColumn814, UltraGridColumn815, UltraGridColumn816, UltraGridColumn817, UltraGridColumn818, UltraGridColumn819, UltraGridColumn820, UltraGridColumn821, UltraGridColumn822, UltraGridColumn823, UltraGridColumn824, UltraGridColumn825, UltraGridColumn826, UltraGridColumn827, UltraGridColumn828})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance25.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance24
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance23
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        UltraScrollBarLook4.Appearance = Appearance26
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        UltraScrollBarLook4.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraScrollBarLook4.TrackAppearance = Appearance19
        Me.Grid.DisplayLayout.ScrollBarLook = UltraScrollBarLook4
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(7, 306)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(969, 246)
        Me.Grid.TabIndex = 69
        '
        'FormSeleccionManualVto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 627)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSeleccionManualVto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SELECCIÓN MANUAL DE RECIBOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDataSetInstance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSourceInstance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents InvoiceNumber As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InvoiceNumberCaption As System.Windows.Forms.Label
    Friend WithEvents ShowData As CapaUtil.TellaNoBotonClick
    Friend WithEvents FindInvoice As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieCaption As System.Windows.Forms.Label
    Friend WithEvents BuscarSerie As CapaUtil.TellaNoBotonClick
    Friend WithEvents SerieDisplay As System.Windows.Forms.Label
    Friend WithEvents CancelAction As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptAction As CapaUtil.TellaNoBotonSinFoco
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
    Friend WithEvents PaymentMethodLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents RemittanceType As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FirstAccount As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SecondAccount As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Total_Factura As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GoToInvoice As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceDataSetInstance As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents InvoiceBindingSourceInstance As System.Windows.Forms.BindingSource
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents Serie As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Tipo_RemesaLabel As System.Windows.Forms.Label
    Private WithEvents Cuenta_CorrienteLabel As System.Windows.Forms.Label
    Private WithEvents Forma_PagoLabel As System.Windows.Forms.Label
    Private WithEvents Fecha_AlbaranLabel As System.Windows.Forms.Label
    Private WithEvents Nif_ClienteLabel As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents Label17 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Codigo_ClienteLabel As System.Windows.Forms.Label
End Class
