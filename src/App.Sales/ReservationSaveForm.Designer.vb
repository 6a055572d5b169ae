<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationSaveForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Lineas", -1)
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Importe")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD1", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD2")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD3")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC", 0)
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PaymentPanel = New System.Windows.Forms.Panel()
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodCaption = New System.Windows.Forms.Label()
        Me.PaymentMethodButton = New CapaUtil.TellaNoBotonClick()
        Me.DownPaymentLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PaymentDescriptionLabel = New System.Windows.Forms.Label()
        Me.DownPaymentButton = New CapaUtil.TellaNoBotonClick()
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick()
        Me.LblNombreCliente = New System.Windows.Forms.Label()
        Me.CustomerCodeLabel = New System.Windows.Forms.Label()
        Me.CustomerCaption = New System.Windows.Forms.Label()
        Me.CustomerCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintReceiptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ReservationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservationDataSet = New CapaDatos.DsReservaArticulos()
        Me.AccountBalanceLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.PrintReceiptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 510)
        Me.PanelPie.Size = New System.Drawing.Size(617, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.PaymentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(617, 579)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.PaymentPanel.BackColor = System.Drawing.Color.White
        Me.PaymentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentPanel.Controls.Add(Me.PaymentMethodLabel)
        Me.PaymentPanel.Controls.Add(Me.PaymentMethodCaption)
        Me.PaymentPanel.Controls.Add(Me.PaymentMethodButton)
        Me.PaymentPanel.Controls.Add(Me.DownPaymentLabel)
        Me.PaymentPanel.Controls.Add(Me.Label8)
        Me.PaymentPanel.Controls.Add(Me.PaymentDescriptionLabel)
        Me.PaymentPanel.Controls.Add(Me.DownPaymentButton)
        Me.PaymentPanel.Controls.Add(Me.BtnNombreCliente)
        Me.PaymentPanel.Controls.Add(Me.LblNombreCliente)
        Me.PaymentPanel.Controls.Add(Me.CustomerCodeLabel)
        Me.PaymentPanel.Controls.Add(Me.CustomerCaption)
        Me.PaymentPanel.Controls.Add(Me.CustomerCodeButton)
        Me.PaymentPanel.Location = New System.Drawing.Point(8, 12)
        Me.PaymentPanel.Name = "Panel1"
        Me.PaymentPanel.Size = New System.Drawing.Size(599, 139)
        Me.PaymentPanel.TabIndex = 25
        '
        'LblFP
        '
        Me.PaymentMethodLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(169, 93)
        Me.PaymentMethodLabel.Name = "LblFP"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(45, 23)
        Me.PaymentMethodLabel.TabIndex = 154
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.PaymentMethodCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodCaption.Location = New System.Drawing.Point(23, 93)
        Me.PaymentMethodCaption.Name = "Label7"
        Me.PaymentMethodCaption.Size = New System.Drawing.Size(140, 23)
        Me.PaymentMethodCaption.TabIndex = 153
        Me.PaymentMethodCaption.Text = "Forma de Pago"
        Me.PaymentMethodCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnFP
        '
        Me.PaymentMethodButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodButton.CausesValidation = False
        Me.PaymentMethodButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodButton.Location = New System.Drawing.Point(220, 93)
        Me.PaymentMethodButton.Name = "BtnFP"
        Me.PaymentMethodButton.Size = New System.Drawing.Size(45, 23)
        Me.PaymentMethodButton.TabIndex = 152
        Me.PaymentMethodButton.TabStop = False
        Me.PaymentMethodButton.Text = ". . ."
        Me.PaymentMethodButton.UseVisualStyleBackColor = False
        '
        'LblEntregaCta
        '
        Me.DownPaymentLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DownPaymentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DownPaymentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownPaymentLabel.Location = New System.Drawing.Point(169, 58)
        Me.DownPaymentLabel.Name = "LblEntregaCta"
        Me.DownPaymentLabel.Size = New System.Drawing.Size(79, 23)
        Me.DownPaymentLabel.TabIndex = 148
        Me.DownPaymentLabel.Text = "25,12 €"
        Me.DownPaymentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DownPaymentLabel.Value = New Decimal(New Integer() {251230, 0, 0, 262144})
        Me.DownPaymentLabel.VerCeros = False
        Me.DownPaymentLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DownPaymentLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DownPaymentLabel.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 23)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "Importe a Cuenta"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDescFP
        '
        Me.PaymentDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentDescriptionLabel.Location = New System.Drawing.Point(271, 93)
        Me.PaymentDescriptionLabel.Name = "LblDescFP"
        Me.PaymentDescriptionLabel.Size = New System.Drawing.Size(277, 23)
        Me.PaymentDescriptionLabel.TabIndex = 151
        Me.PaymentDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnEntregaCta
        '
        Me.DownPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.DownPaymentButton.CausesValidation = False
        Me.DownPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownPaymentButton.Location = New System.Drawing.Point(254, 58)
        Me.DownPaymentButton.Name = "BtnEntregaCta"
        Me.DownPaymentButton.Size = New System.Drawing.Size(45, 23)
        Me.DownPaymentButton.TabIndex = 150
        Me.DownPaymentButton.TabStop = False
        Me.DownPaymentButton.Text = ". . ."
        Me.DownPaymentButton.UseVisualStyleBackColor = False
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(338, 16)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(45, 23)
        Me.BtnNombreCliente.TabIndex = 137
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'LblNombreCliente
        '
        Me.LblNombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreCliente.Location = New System.Drawing.Point(89, 16)
        Me.LblNombreCliente.Name = "LblNombreCliente"
        Me.LblNombreCliente.Size = New System.Drawing.Size(243, 23)
        Me.LblNombreCliente.TabIndex = 136
        Me.LblNombreCliente.Text = "Sr. Houdiny"
        Me.LblNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodCliente
        '
        Me.CustomerCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(404, 16)
        Me.CustomerCodeLabel.Name = "LblCodCliente"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(79, 23)
        Me.CustomerCodeLabel.TabIndex = 135
        Me.CustomerCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.CustomerCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCaption.Location = New System.Drawing.Point(23, 16)
        Me.CustomerCaption.Name = "Label5"
        Me.CustomerCaption.Size = New System.Drawing.Size(58, 23)
        Me.CustomerCaption.TabIndex = 134
        Me.CustomerCaption.Text = "Cliente"
        Me.CustomerCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnCodCliente
        '
        Me.CustomerCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerCodeButton.CausesValidation = False
        Me.CustomerCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeButton.Location = New System.Drawing.Point(489, 16)
        Me.CustomerCodeButton.Name = "BtnCodCliente"
        Me.CustomerCodeButton.Size = New System.Drawing.Size(45, 23)
        Me.CustomerCodeButton.TabIndex = 133
        Me.CustomerCodeButton.TabStop = False
        Me.CustomerCodeButton.Text = ". . ."
        Me.CustomerCodeButton.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance32
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(454, 14)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance32
        Me.AcceptButton.Size = New System.Drawing.Size(146, 39)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'BtnComprobante
        '
        Me.PrintReceiptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintReceiptButton.Appearance = Appearance33
        Me.PrintReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintReceiptButton.ConHover = True
        Me.PrintReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintReceiptButton.Image = Nothing
        Me.PrintReceiptButton.Location = New System.Drawing.Point(234, 14)
        Me.PrintReceiptButton.Name = "BtnComprobante"
        Me.PrintReceiptButton.PressedAppearance = Appearance33
        Me.PrintReceiptButton.Size = New System.Drawing.Size(146, 39)
        Me.PrintReceiptButton.TabIndex = 69
        Me.PrintReceiptButton.Text = "Imprimir Comprobante"
        Me.PrintReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance34
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(14, 14)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance34
        Me.CancelButton.Size = New System.Drawing.Size(146, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel3
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.AccountBalanceLabel)
        Me.GridPanel.Controls.Add(Me.Label2)
        Me.GridPanel.Controls.Add(Me.AmountLabel)
        Me.GridPanel.Controls.Add(Me.Label3)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Location = New System.Drawing.Point(8, 162)
        Me.GridPanel.Name = "Panel3"
        Me.GridPanel.Size = New System.Drawing.Size(601, 341)
        Me.GridPanel.TabIndex = 70
        '
        'Grid
        '
        Me.Grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ReservationBindingSource
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance35
        UltraGridColumn208.Header.VisiblePosition = 0
        UltraGridColumn208.Hidden = True
        UltraGridColumn209.Header.VisiblePosition = 1
        UltraGridColumn209.Hidden = True
        UltraGridColumn210.Header.VisiblePosition = 3
        UltraGridColumn210.Hidden = True
        UltraGridColumn211.Header.Caption = "Descripción"
        UltraGridColumn211.Header.VisiblePosition = 4
        UltraGridColumn211.Width = 279
        UltraGridColumn212.Header.Caption = "Uds"
        UltraGridColumn212.Header.VisiblePosition = 2
        UltraGridColumn212.Width = 50
        UltraGridColumn213.Header.VisiblePosition = 5
        UltraGridColumn213.Width = 65
        UltraGridColumn214.Header.VisiblePosition = 6
        UltraGridColumn214.Hidden = True
        UltraGridColumn215.Header.Caption = "Dto"
        UltraGridColumn215.Header.VisiblePosition = 8
        UltraGridColumn215.Width = 50
        UltraGridColumn216.Header.Caption = "Total"
        UltraGridColumn216.Header.VisiblePosition = 10
        UltraGridColumn216.Width = 70
        UltraGridColumn217.Header.VisiblePosition = 7
        UltraGridColumn217.Hidden = True
        UltraGridColumn218.Header.VisiblePosition = 9
        UltraGridColumn218.Hidden = True
        UltraGridColumn219.Header.VisiblePosition = 11
        UltraGridColumn219.Hidden = True
        UltraGridColumn220.Header.VisiblePosition = 12
        UltraGridColumn220.Hidden = True
        UltraGridColumn221.Header.VisiblePosition = 13
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221})
        UltraGridBand5.Indentation = 0
        UltraGridBand5.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance36.FontData.BoldAsString = "True"
        UltraGridBand5.Override.RowAppearance = Appearance36
        UltraGridBand6.ColHeadersVisible = False
        UltraGridColumn222.Header.VisiblePosition = 0
        UltraGridColumn222.Hidden = True
        UltraGridColumn223.Header.VisiblePosition = 1
        UltraGridColumn223.Hidden = True
        UltraGridColumn224.Header.VisiblePosition = 2
        UltraGridColumn224.Hidden = True
        UltraGridColumn225.Header.VisiblePosition = 3
        UltraGridColumn225.Width = 444
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225})
        UltraGridBand6.Indentation = 70
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendFirstCell
        Me.Grid.DisplayLayout.InterBandSpacing = 0
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance37.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance37.FontData.BoldAsString = "False"
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance37.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance38.FontData.Name = "Arial"
        Appearance38.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance39.FontData.Name = "Arial"
        Appearance39.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance39
        Me.Grid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(14, 13)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(516, 279)
        Me.Grid.TabIndex = 99
        '
        'DsReservaArticulos1BindingSource
        '
        Me.ReservationBindingSource.DataMember = "ReservaArticulos_Lineas"
        Me.ReservationBindingSource.DataSource = Me.ReservationDataSet
        '
        'DsReservaArticulos1
        '
        Me.ReservationDataSet.DataSetName = "DsReservaArticulos"
        Me.ReservationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelACuenta
        '
        Me.AccountBalanceLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AccountBalanceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountBalanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountBalanceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountBalanceLabel.Location = New System.Drawing.Point(449, 302)
        Me.AccountBalanceLabel.Name = "LabelACuenta"
        Me.AccountBalanceLabel.Size = New System.Drawing.Size(81, 23)
        Me.AccountBalanceLabel.TabIndex = 97
        Me.AccountBalanceLabel.Text = "8888,88 €"
        Me.AccountBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AccountBalanceLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.AccountBalanceLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AccountBalanceLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AccountBalanceLabel.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(347, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "A CUENTA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImporte
        '
        Me.AmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(116, 302)
        Me.AmountLabel.Name = "LabelImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(81, 23)
        Me.AmountLabel.TabIndex = 95
        Me.AmountLabel.Text = "8888,88 €"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 302)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 23)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "IMPORTE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnFin
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance40
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(544, 249)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance40
        Me.EndButton.Size = New System.Drawing.Size(43, 43)
        Me.EndButton.TabIndex = 93
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnDown
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance41
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(544, 197)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance41
        Me.DownButton.Size = New System.Drawing.Size(43, 43)
        Me.DownButton.TabIndex = 92
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BtnInicio
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance42
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(544, 13)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance42
        Me.HomeButton.Size = New System.Drawing.Size(43, 43)
        Me.HomeButton.TabIndex = 90
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BtnUp
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance43
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(544, 63)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance43
        Me.UpButton.Size = New System.Drawing.Size(43, 43)
        Me.UpButton.TabIndex = 91
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'FormTpvReservaArticulosGuardar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 579)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvReservaArticulosGuardar"
        Me.ShowInTaskbar = False
        Me.Text = "RESERVA DE ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PaymentPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodCaption As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DownPaymentLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PaymentDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DownPaymentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerCaption As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AccountBalanceLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ReservationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservationDataSet As CapaDatos.DsReservaArticulos
End Class
