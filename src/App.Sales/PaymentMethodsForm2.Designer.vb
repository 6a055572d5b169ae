<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentMethodsForm2
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PaymentsPanel = New System.Windows.Forms.Panel()
        Me.PaymentsTotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PaymentsTotalCaption = New System.Windows.Forms.Label()
        Me.TotalGroupPanel = New System.Windows.Forms.Panel()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.PrinterSelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TicketGiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseDocumentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeliveryNoteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseWithoutPrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethodsPanel = New System.Windows.Forms.Panel()
        Me.PaymentsGrid = New CapaUtil.TellaNoGrid()
        Me.PaymentMethod7Button = New Infragistics.Win.Misc.UltraButton()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod6Button = New Infragistics.Win.Misc.UltraButton()
        Me.PreviousButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentMethod5Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod4Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod1Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod3Button = New Infragistics.Win.Misc.UltraButton()
        Me.PaymentMethod2Button = New Infragistics.Win.Misc.UltraButton()
        Me.VatRefundPanel = New System.Windows.Forms.Panel()
        Me.VatRefundClearButton = New CapaUtil.TellaNoBotonClick()
        Me.VatRefundLabel = New System.Windows.Forms.Label()
        Me.VatRefundButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.PrinterSelectPanel = New System.Windows.Forms.Panel()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.NoMoreTicketsPanel = New System.Windows.Forms.Panel()
        Me.NoMoreTicketsClearButton = New CapaUtil.TellaNoBotonClick()
        Me.NoMoreTicketsLabel = New System.Windows.Forms.Label()
        Me.NoMoreTicketsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PointsPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PointsAmountLabel = New System.Windows.Forms.Label()
        Me.PointsTotalLabel = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.EasyGoPanel = New System.Windows.Forms.Panel()
        Me.EasyGoBalanceLabel = New System.Windows.Forms.Label()
        Me.EasyGoBalanceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendEmailLabel = New System.Windows.Forms.Label()
        Me.ReceiveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendEmailButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReceiveIrButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InvoiceDeliveryNoteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Fp1AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Fp1DescriptionLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PaymentsPanel.SuspendLayout()
        Me.TotalGroupPanel.SuspendLayout()
        Me.PaymentMethodsPanel.SuspendLayout()
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VatRefundPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.PrinterSelectPanel.SuspendLayout()
        Me.NoMoreTicketsPanel.SuspendLayout()
        Me.PointsPanel.SuspendLayout()
        Me.EasyGoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.InvoiceDeliveryNoteButton)
        Me.PanelPie.Controls.Add(Me.ReceiveIrButton)
        Me.PanelPie.Controls.Add(Me.ReceiveButton)
        Me.PanelPie.Controls.Add(Me.SendEmailLabel)
        Me.PanelPie.Controls.Add(Me.SendEmailButton)
        Me.PanelPie.Controls.Add(Me.TicketGiftButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.CloseDocumentButton)
        Me.PanelPie.Controls.Add(Me.CloseWithoutPrintButton)
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.DeliveryNoteButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 553)
        Me.PanelPie.Size = New System.Drawing.Size(729, 140)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.EasyGoPanel)
        Me.PanelPpal.Controls.Add(Me.PointsPanel)
        Me.PanelPpal.Controls.Add(Me.NoMoreTicketsPanel)
        Me.PanelPpal.Controls.Add(Me.TotalPanel)
        Me.PanelPpal.Controls.Add(Me.VatRefundPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.PaymentsPanel)
        Me.PanelPpal.Controls.Add(Me.PaymentMethodsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(729, 693)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentMethodsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PaymentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.VatRefundPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NoMoreTicketsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PointsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EasyGoPanel, 0)
        '
        'PanelPagos
        '
        Me.PaymentsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsPanel.Controls.Add(Me.PaymentsGrid)
        Me.PaymentsPanel.Controls.Add(Me.PaymentsTotalAmountLabel)
        Me.PaymentsPanel.Controls.Add(Me.PaymentsTotalCaption)
        Me.PaymentsPanel.Controls.Add(Me.Fp1AmountLabel)
        Me.PaymentsPanel.Controls.Add(Me.Fp1DescriptionLabel)
        Me.PaymentsPanel.Location = New System.Drawing.Point(417, 358)
        Me.PaymentsPanel.Name = "PanelPagos"
        Me.PaymentsPanel.Size = New System.Drawing.Size(307, 108)
        Me.PaymentsPanel.TabIndex = 19
        '
        'LblFPTotalImp
        '
        Me.PaymentsTotalAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentsTotalAmountLabel.BackColor = System.Drawing.Color.White
        Me.PaymentsTotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsTotalAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsTotalAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.PaymentsTotalAmountLabel.Location = New System.Drawing.Point(212, 80)
        Me.PaymentsTotalAmountLabel.Name = "LblFPTotalImp"
        Me.PaymentsTotalAmountLabel.Size = New System.Drawing.Size(88, 20)
        Me.PaymentsTotalAmountLabel.TabIndex = 25
        Me.PaymentsTotalAmountLabel.Text = "12365836,00"
        Me.PaymentsTotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaymentsTotalAmountLabel.Value = New Decimal(New Integer() {12365836, 0, 0, 0})
        Me.PaymentsTotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.PaymentsTotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFPTotalDes
        '
        Me.PaymentsTotalCaption.BackColor = System.Drawing.Color.White
        Me.PaymentsTotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentsTotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsTotalCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PaymentsTotalCaption.Location = New System.Drawing.Point(7, 80)
        Me.PaymentsTotalCaption.Name = "LblFPTotalDes"
        Me.PaymentsTotalCaption.Size = New System.Drawing.Size(199, 20)
        Me.PaymentsTotalCaption.TabIndex = 24
        Me.PaymentsTotalCaption.Text = "TOTAL"
        Me.PaymentsTotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxTotal
        '
        Me.TotalGroupPanel.BackColor = System.Drawing.Color.Navy
        Me.TotalGroupPanel.Controls.Add(Me.TotalAmountLabel)
        Me.TotalGroupPanel.Controls.Add(Me.TotalCaptionLabel)
        Me.TotalGroupPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalGroupPanel.Location = New System.Drawing.Point(3, 3)
        Me.TotalGroupPanel.Name = "GroupBoxTotal"
        Me.TotalGroupPanel.Size = New System.Drawing.Size(601, 60)
        Me.TotalGroupPanel.TabIndex = 20
        '
        'LblTotalImp
        '
        Me.TotalAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.White
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalAmountLabel.Location = New System.Drawing.Point(397, 8)
        Me.TotalAmountLabel.Name = "LblTotalImp"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(191, 44)
        Me.TotalAmountLabel.TabIndex = 29
        Me.TotalAmountLabel.Text = "98836,00 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalAmountLabel.Value = New Decimal(New Integer() {9883600, 0, 0, 131072})
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.TotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmountLabel.VerMoneda = True
        '
        'LblTotalDes
        '
        Me.TotalCaptionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.ForeColor = System.Drawing.Color.Blue
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(12, 8)
        Me.TotalCaptionLabel.Name = "LblTotalDes"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(410, 44)
        Me.TotalCaptionLabel.TabIndex = 28
        Me.TotalCaptionLabel.Text = "TOTAL DOCUMENTO:"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FuncionSelecImpre
        '
        Me.PrinterSelectButton.Appearance = Appearance1
        Me.PrinterSelectButton.BackColor = System.Drawing.Color.Transparent
        Me.PrinterSelectButton.ConHover = True
        Me.PrinterSelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrinterSelectButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PrinterSelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterSelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrinterSelectButton.Image = Nothing
        Me.PrinterSelectButton.Location = New System.Drawing.Point(6, 0)
        Me.PrinterSelectButton.Name = "FuncionSelecImpre"
        Me.PrinterSelectButton.PressedAppearance = Appearance1
        Me.PrinterSelectButton.Size = New System.Drawing.Size(101, 60)
        Me.PrinterSelectButton.TabIndex = 56
        Me.PrinterSelectButton.Text = "Selecc. Impresora"
        Me.PrinterSelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrinterSelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionTicketRegalo
        '
        Me.TicketGiftButton.Appearance = Appearance2
        Me.TicketGiftButton.BackColor = System.Drawing.Color.Transparent
        Me.TicketGiftButton.ConHover = True
        Me.TicketGiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TicketGiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketGiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TicketGiftButton.Image = Nothing
        Me.TicketGiftButton.Location = New System.Drawing.Point(465, 39)
        Me.TicketGiftButton.Name = "FuncionTicketRegalo"
        Me.TicketGiftButton.PressedAppearance = Appearance2
        Me.TicketGiftButton.Size = New System.Drawing.Size(151, 33)
        Me.TicketGiftButton.TabIndex = 55
        Me.TicketGiftButton.Text = "Cerrar Ticket + Regalo"
        Me.TicketGiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketGiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionSalir
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(29, 11)
        Me.ExitButton.Name = "FuncionSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(151, 33)
        Me.ExitButton.TabIndex = 47
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FuncionCerrar
        '
        Me.CloseDocumentButton.Appearance = Appearance4
        Me.CloseDocumentButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseDocumentButton.ConHover = True
        Me.CloseDocumentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseDocumentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDocumentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseDocumentButton.Image = Nothing
        Me.CloseDocumentButton.Location = New System.Drawing.Point(373, 11)
        Me.CloseDocumentButton.Name = "FuncionCerrar"
        Me.CloseDocumentButton.PressedAppearance = Appearance4
        Me.CloseDocumentButton.Size = New System.Drawing.Size(151, 33)
        Me.CloseDocumentButton.TabIndex = 49
        Me.CloseDocumentButton.Text = "Cerrar Documento"
        Me.CloseDocumentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseDocumentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionBorrar
        '
        Me.DeleteButton.Appearance = Appearance5
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(547, 55)
        Me.DeleteButton.Name = "FuncionBorrar"
        Me.DeleteButton.PressedAppearance = Appearance5
        Me.DeleteButton.Size = New System.Drawing.Size(151, 33)
        Me.DeleteButton.TabIndex = 54
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionAlbaran
        '
        Me.DeliveryNoteButton.Appearance = Appearance6
        Me.DeliveryNoteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryNoteButton.ConHover = True
        Me.DeliveryNoteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeliveryNoteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeliveryNoteButton.Image = Nothing
        Me.DeliveryNoteButton.Location = New System.Drawing.Point(547, 11)
        Me.DeliveryNoteButton.Name = "FuncionAlbaran"
        Me.DeliveryNoteButton.PressedAppearance = Appearance6
        Me.DeliveryNoteButton.Size = New System.Drawing.Size(151, 33)
        Me.DeliveryNoteButton.TabIndex = 50
        Me.DeliveryNoteButton.Text = "Albarán"
        Me.DeliveryNoteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveryNoteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FuncionCerrarSinImp
        '
        Me.CloseWithoutPrintButton.Appearance = Appearance7
        Me.CloseWithoutPrintButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseWithoutPrintButton.ConHover = True
        Me.CloseWithoutPrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseWithoutPrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseWithoutPrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CloseWithoutPrintButton.Image = Nothing
        Me.CloseWithoutPrintButton.Location = New System.Drawing.Point(373, 55)
        Me.CloseWithoutPrintButton.Name = "FuncionCerrarSinImp"
        Me.CloseWithoutPrintButton.PressedAppearance = Appearance7
        Me.CloseWithoutPrintButton.Size = New System.Drawing.Size(151, 33)
        Me.CloseWithoutPrintButton.TabIndex = 53
        Me.CloseWithoutPrintButton.Text = "Cerrar Sin Imprimir"
        Me.CloseWithoutPrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseWithoutPrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelFormasPago
        '
        Me.PaymentMethodsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PaymentMethodsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod7Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.NextButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod6Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PreviousButton)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod5Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod4Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod1Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod3Button)
        Me.PaymentMethodsPanel.Controls.Add(Me.PaymentMethod2Button)
        Me.PaymentMethodsPanel.Location = New System.Drawing.Point(6, 82)
        Me.PaymentMethodsPanel.Name = "PanelFormasPago"
        Me.PaymentMethodsPanel.Size = New System.Drawing.Size(401, 430)
        Me.PaymentMethodsPanel.TabIndex = 59
        '
        'GridPagos
        '
        Me.PaymentsGrid.ArribaAbajo = False
        Me.PaymentsGrid.AsignarLayoutEdicion = False
        Me.PaymentsGrid.AsignarLayoutLectura = True
        Me.PaymentsGrid.BloquearEdicion = True
        Appearance8.BackColor = System.Drawing.Color.White
        Me.PaymentsGrid.DisplayLayout.Appearance = Appearance8
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand2.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand2.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand2.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand2.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowLayoutCellSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand2.Override.AllowRowLayoutColMoving = Infragistics.Win.Layout.GridBagLayoutAllowMoving.None
        UltraGridBand2.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowLayoutLabelSpanSizing = Infragistics.Win.Layout.GridBagLayoutAllowSpanSizing.None
        UltraGridBand2.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.PaymentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.PaymentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.BackColor2 = System.Drawing.Color.SlateGray
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.PaymentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.PaymentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PaymentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.PaymentsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Me.PaymentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.PaymentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance13.BackColor = System.Drawing.Color.SlateGray
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.PaymentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance13
        Me.PaymentsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PaymentsGrid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentsGrid.Location = New System.Drawing.Point(7, 5)
        Me.PaymentsGrid.Name = "GridPagos"
        Me.PaymentsGrid.Size = New System.Drawing.Size(293, 63)
        Me.PaymentsGrid.TabIndex = 77
        '
        'BtnFP7
        '
        Me.PaymentMethod7Button.AcceptsFocus = False
        Me.PaymentMethod7Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod7Button.Appearance = Appearance14
        Me.PaymentMethod7Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod7Button.Location = New System.Drawing.Point(8, 369)
        Me.PaymentMethod7Button.Name = "BtnFP7"
        Me.PaymentMethod7Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod7Button.TabIndex = 66
        Me.PaymentMethod7Button.Text = "UltraButton7"
        '
        'BtnSiguiente
        '
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.Appearance = Appearance15
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(346, 371)
        Me.NextButton.Name = "BtnSiguiente"
        Me.NextButton.PressedAppearance = Appearance15
        Me.NextButton.Size = New System.Drawing.Size(47, 43)
        Me.NextButton.TabIndex = 56
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'BtnFP6
        '
        Me.PaymentMethod6Button.AcceptsFocus = False
        Me.PaymentMethod6Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod6Button.Appearance = Appearance16
        Me.PaymentMethod6Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod6Button.Location = New System.Drawing.Point(8, 310)
        Me.PaymentMethod6Button.Name = "BtnFP6"
        Me.PaymentMethod6Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod6Button.TabIndex = 65
        Me.PaymentMethod6Button.Text = "UltraButton6"
        '
        'BtnAnterior
        '
        Me.PreviousButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviousButton.Appearance = Appearance17
        Me.PreviousButton.BackColor = System.Drawing.Color.Transparent
        Me.PreviousButton.ConHover = True
        Me.PreviousButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PreviousButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.PreviousButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.PreviousButton.Image = Nothing
        Me.PreviousButton.Location = New System.Drawing.Point(346, 17)
        Me.PreviousButton.Name = "BtnAnterior"
        Me.PreviousButton.PressedAppearance = Appearance17
        Me.PreviousButton.Size = New System.Drawing.Size(47, 43)
        Me.PreviousButton.TabIndex = 55
        Me.PreviousButton.Text = Nothing
        Me.PreviousButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PreviousButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'BtnFP5
        '
        Me.PaymentMethod5Button.AcceptsFocus = False
        Me.PaymentMethod5Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod5Button.Appearance = Appearance18
        Me.PaymentMethod5Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod5Button.Location = New System.Drawing.Point(8, 251)
        Me.PaymentMethod5Button.Name = "BtnFP5"
        Me.PaymentMethod5Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod5Button.TabIndex = 64
        Me.PaymentMethod5Button.Text = "UltraButton5"
        '
        'BtnFP4
        '
        Me.PaymentMethod4Button.AcceptsFocus = False
        Me.PaymentMethod4Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod4Button.Appearance = Appearance19
        Me.PaymentMethod4Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod4Button.Location = New System.Drawing.Point(8, 192)
        Me.PaymentMethod4Button.Name = "BtnFP4"
        Me.PaymentMethod4Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod4Button.TabIndex = 63
        Me.PaymentMethod4Button.Text = "UltraButton4"
        '
        'BtnFP1
        '
        Me.PaymentMethod1Button.AcceptsFocus = False
        Me.PaymentMethod1Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod1Button.Appearance = Appearance20
        Me.PaymentMethod1Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod1Button.Location = New System.Drawing.Point(8, 15)
        Me.PaymentMethod1Button.Name = "BtnFP1"
        Me.PaymentMethod1Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod1Button.TabIndex = 60
        Me.PaymentMethod1Button.Text = "FP1"
        '
        'BtnFP3
        '
        Me.PaymentMethod3Button.AcceptsFocus = False
        Me.PaymentMethod3Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod3Button.Appearance = Appearance21
        Me.PaymentMethod3Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod3Button.Location = New System.Drawing.Point(8, 133)
        Me.PaymentMethod3Button.Name = "BtnFP3"
        Me.PaymentMethod3Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod3Button.TabIndex = 62
        Me.PaymentMethod3Button.Text = "UltraButton3"
        '
        'BtnFP2
        '
        Me.PaymentMethod2Button.AcceptsFocus = False
        Me.PaymentMethod2Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
        Me.PaymentMethod2Button.Appearance = Appearance22
        Me.PaymentMethod2Button.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethod2Button.Location = New System.Drawing.Point(8, 74)
        Me.PaymentMethod2Button.Name = "BtnFP2"
        Me.PaymentMethod2Button.Size = New System.Drawing.Size(332, 45)
        Me.PaymentMethod2Button.TabIndex = 61
        Me.PaymentMethod2Button.Text = "UltraButton2"
        '
        'PanelDevoluIVA
        '
        Me.VatRefundPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.VatRefundPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatRefundPanel.Controls.Add(Me.VatRefundClearButton)
        Me.VatRefundPanel.Controls.Add(Me.VatRefundLabel)
        Me.VatRefundPanel.Controls.Add(Me.VatRefundButton)
        Me.VatRefundPanel.Location = New System.Drawing.Point(417, 470)
        Me.VatRefundPanel.Name = "PanelDevoluIVA"
        Me.VatRefundPanel.Size = New System.Drawing.Size(307, 42)
        Me.VatRefundPanel.TabIndex = 62
        Me.VatRefundPanel.Visible = False
        '
        'BtnDevoluIVABorrar
        '
        Me.VatRefundClearButton.BackColor = System.Drawing.Color.Transparent
        Me.VatRefundClearButton.CausesValidation = False
        Me.VatRefundClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundClearButton.Image = My.Resources.Resources.remove_logo
        Me.VatRefundClearButton.Location = New System.Drawing.Point(266, 10)
        Me.VatRefundClearButton.Name = "BtnDevoluIVABorrar"
        Me.VatRefundClearButton.Size = New System.Drawing.Size(34, 20)
        Me.VatRefundClearButton.TabIndex = 94
        Me.VatRefundClearButton.TabStop = False
        Me.VatRefundClearButton.UseVisualStyleBackColor = False
        '
        'LabelDevoluIVA
        '
        Me.VatRefundLabel.BackColor = System.Drawing.Color.White
        Me.VatRefundLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatRefundLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundLabel.ForeColor = System.Drawing.Color.Black
        Me.VatRefundLabel.Location = New System.Drawing.Point(117, 10)
        Me.VatRefundLabel.Name = "LabelDevoluIVA"
        Me.VatRefundLabel.Size = New System.Drawing.Size(145, 20)
        Me.VatRefundLabel.TabIndex = 57
        Me.VatRefundLabel.Text = "Cliente"
        Me.VatRefundLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnDevoluIVA
        '
        Me.VatRefundButton.Appearance = Appearance23
        Me.VatRefundButton.BackColor = System.Drawing.Color.Transparent
        Me.VatRefundButton.ConHover = True
        Me.VatRefundButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VatRefundButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.VatRefundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatRefundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.VatRefundButton.Image = Nothing
        Me.VatRefundButton.Location = New System.Drawing.Point(7, 6)
        Me.VatRefundButton.Name = "BtnDevoluIVA"
        Me.VatRefundButton.PressedAppearance = Appearance23
        Me.VatRefundButton.Size = New System.Drawing.Size(102, 29)
        Me.VatRefundButton.TabIndex = 56
        Me.VatRefundButton.Text = "DevoluIVA"
        Me.VatRefundButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VatRefundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelTotal
        '
        Me.TotalPanel.BackColor = System.Drawing.Color.White
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalGroupPanel)
        Me.TotalPanel.Controls.Add(Me.PrinterSelectPanel)
        Me.TotalPanel.Location = New System.Drawing.Point(6, 8)
        Me.TotalPanel.Name = "PanelTotal"
        Me.TotalPanel.Padding = New System.Windows.Forms.Padding(3)
        Me.TotalPanel.Size = New System.Drawing.Size(718, 68)
        Me.TotalPanel.TabIndex = 64
        '
        'PanelSelecImpre
        '
        Me.PrinterSelectPanel.Controls.Add(Me.PrinterSelectButton)
        Me.PrinterSelectPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.PrinterSelectPanel.Location = New System.Drawing.Point(604, 3)
        Me.PrinterSelectPanel.Name = "PanelSelecImpre"
        Me.PrinterSelectPanel.Size = New System.Drawing.Size(109, 60)
        Me.PrinterSelectPanel.TabIndex = 67
        '
        'Calculadora
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.White
        Me.Calculator.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(417, 82)
        Me.Calculator.MargenDer = 5
        Me.Calculator.MargenInf = 5
        Me.Calculator.MargenIzq = 5
        Me.Calculator.MargenSup = 5
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(307, 270)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'PanelNoMasTickets
        '
        Me.NoMoreTicketsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.NoMoreTicketsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsClearButton)
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsLabel)
        Me.NoMoreTicketsPanel.Controls.Add(Me.NoMoreTicketsButton)
        Me.NoMoreTicketsPanel.Location = New System.Drawing.Point(411, 448)
        Me.NoMoreTicketsPanel.Name = "PanelNoMasTickets"
        Me.NoMoreTicketsPanel.Size = New System.Drawing.Size(307, 42)
        Me.NoMoreTicketsPanel.TabIndex = 68
        Me.NoMoreTicketsPanel.Visible = False
        '
        'BtnNoMasTicketsBorrar
        '
        Me.NoMoreTicketsClearButton.BackColor = System.Drawing.Color.Transparent
        Me.NoMoreTicketsClearButton.CausesValidation = False
        Me.NoMoreTicketsClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsClearButton.Image = My.Resources.Resources.remove_logo
        Me.NoMoreTicketsClearButton.Location = New System.Drawing.Point(266, 10)
        Me.NoMoreTicketsClearButton.Name = "BtnNoMasTicketsBorrar"
        Me.NoMoreTicketsClearButton.Size = New System.Drawing.Size(34, 20)
        Me.NoMoreTicketsClearButton.TabIndex = 94
        Me.NoMoreTicketsClearButton.TabStop = False
        Me.NoMoreTicketsClearButton.UseVisualStyleBackColor = False
        '
        'LabelNoMasTickets
        '
        Me.NoMoreTicketsLabel.BackColor = System.Drawing.Color.White
        Me.NoMoreTicketsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoMoreTicketsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsLabel.ForeColor = System.Drawing.Color.Black
        Me.NoMoreTicketsLabel.Location = New System.Drawing.Point(117, 10)
        Me.NoMoreTicketsLabel.Name = "LabelNoMasTickets"
        Me.NoMoreTicketsLabel.Size = New System.Drawing.Size(145, 20)
        Me.NoMoreTicketsLabel.TabIndex = 57
        Me.NoMoreTicketsLabel.Text = "Usuario NMT"
        Me.NoMoreTicketsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNoMasTickets
        '
        Me.NoMoreTicketsButton.Appearance = Appearance24
        Me.NoMoreTicketsButton.BackColor = System.Drawing.Color.Transparent
        Me.NoMoreTicketsButton.ConHover = True
        Me.NoMoreTicketsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoMoreTicketsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NoMoreTicketsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoMoreTicketsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoMoreTicketsButton.Image = Nothing
        Me.NoMoreTicketsButton.Location = New System.Drawing.Point(7, 6)
        Me.NoMoreTicketsButton.Name = "BtnNoMasTickets"
        Me.NoMoreTicketsButton.PressedAppearance = Appearance24
        Me.NoMoreTicketsButton.Size = New System.Drawing.Size(102, 29)
        Me.NoMoreTicketsButton.TabIndex = 56
        Me.NoMoreTicketsButton.Text = "NoMasTickets"
        Me.NoMoreTicketsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoMoreTicketsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PanelPuntos
        '
        Me.PointsPanel.BackColor = System.Drawing.Color.Black
        Me.PointsPanel.ColumnCount = 3
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.39888!))
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.79109!))
        Me.PointsPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.86908!))
        Me.PointsPanel.Controls.Add(Me.PointsAmountLabel, 0, 0)
        Me.PointsPanel.Controls.Add(Me.PointsTotalLabel, 0, 0)
        Me.PointsPanel.Controls.Add(Me.CustomerNameLabel, 0, 0)
        Me.PointsPanel.Location = New System.Drawing.Point(6, 521)
        Me.PointsPanel.Name = "PanelPuntos"
        Me.PointsPanel.RowCount = 1
        Me.PointsPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PointsPanel.Size = New System.Drawing.Size(718, 24)
        Me.PointsPanel.TabIndex = 70
        '
        'LblImpPts
        '
        Me.PointsAmountLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsAmountLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsAmountLabel.ForeColor = System.Drawing.Color.White
        Me.PointsAmountLabel.Location = New System.Drawing.Point(484, 0)
        Me.PointsAmountLabel.Name = "LblImpPts"
        Me.PointsAmountLabel.Size = New System.Drawing.Size(231, 24)
        Me.PointsAmountLabel.TabIndex = 64
        Me.PointsAmountLabel.Text = "IMPORTE PUNTOS: 325.25 EUROS"
        Me.PointsAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPts
        '
        Me.PointsTotalLabel.BackColor = System.Drawing.Color.Transparent
        Me.PointsTotalLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PointsTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointsTotalLabel.ForeColor = System.Drawing.Color.White
        Me.PointsTotalLabel.Location = New System.Drawing.Point(307, 0)
        Me.PointsTotalLabel.Name = "LblPts"
        Me.PointsTotalLabel.Size = New System.Drawing.Size(171, 24)
        Me.PointsTotalLabel.TabIndex = 63
        Me.PointsTotalLabel.Text = "TOTAL PUNTOS: 1563.52"
        Me.PointsTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNomCli
        '
        Me.CustomerNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.CustomerNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomerNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.ForeColor = System.Drawing.Color.White
        Me.CustomerNameLabel.Location = New System.Drawing.Point(3, 0)
        Me.CustomerNameLabel.Name = "LblNomCli"
        Me.CustomerNameLabel.Size = New System.Drawing.Size(298, 24)
        Me.CustomerNameLabel.TabIndex = 62
        Me.CustomerNameLabel.Text = "PEPITO LOS PALOTES GARCIA"
        Me.CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelEasyGOband
        '
        Me.EasyGoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.EasyGoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EasyGoPanel.Controls.Add(Me.EasyGoBalanceLabel)
        Me.EasyGoPanel.Controls.Add(Me.EasyGoBalanceButton)
        Me.EasyGoPanel.Location = New System.Drawing.Point(411, 496)
        Me.EasyGoPanel.Name = "PanelEasyGOband"
        Me.EasyGoPanel.Size = New System.Drawing.Size(307, 42)
        Me.EasyGoPanel.TabIndex = 95
        Me.EasyGoPanel.Visible = False
        '
        'LabelSaldoEasyGOband
        '
        Me.EasyGoBalanceLabel.BackColor = System.Drawing.Color.White
        Me.EasyGoBalanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EasyGoBalanceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyGoBalanceLabel.ForeColor = System.Drawing.Color.Black
        Me.EasyGoBalanceLabel.Location = New System.Drawing.Point(183, 10)
        Me.EasyGoBalanceLabel.Name = "LabelSaldoEasyGOband"
        Me.EasyGoBalanceLabel.Size = New System.Drawing.Size(103, 20)
        Me.EasyGoBalanceLabel.TabIndex = 57
        Me.EasyGoBalanceLabel.Text = "15.00 €"
        Me.EasyGoBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnSaldoEasyGOband
        '
        Me.EasyGoBalanceButton.Appearance = Appearance25
        Me.EasyGoBalanceButton.BackColor = System.Drawing.Color.Transparent
        Me.EasyGoBalanceButton.ConHover = True
        Me.EasyGoBalanceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EasyGoBalanceButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.EasyGoBalanceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyGoBalanceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EasyGoBalanceButton.Image = Nothing
        Me.EasyGoBalanceButton.Location = New System.Drawing.Point(14, 6)
        Me.EasyGoBalanceButton.Name = "BtnSaldoEasyGOband"
        Me.EasyGoBalanceButton.PressedAppearance = Appearance25
        Me.EasyGoBalanceButton.Size = New System.Drawing.Size(153, 29)
        Me.EasyGoBalanceButton.TabIndex = 56
        Me.EasyGoBalanceButton.Text = "Consulta de Saldo"
        Me.EasyGoBalanceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EasyGoBalanceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LblEnviarEmail
        '
        Me.SendEmailLabel.AutoEllipsis = True
        Me.SendEmailLabel.BackColor = System.Drawing.Color.Green
        Me.SendEmailLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SendEmailLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SendEmailLabel.ForeColor = System.Drawing.Color.White
        Me.SendEmailLabel.Location = New System.Drawing.Point(76, 99)
        Me.SendEmailLabel.Name = "LblEnviarEmail"
        Me.SendEmailLabel.Size = New System.Drawing.Size(104, 33)
        Me.SendEmailLabel.TabIndex = 57
        Me.SendEmailLabel.Text = "Enviar por e-mail"
        Me.SendEmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendEmailLabel.Visible = False
        '
        'BtnRecever
        '
        Me.ReceiveButton.Appearance = Appearance26
        Me.ReceiveButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiveButton.ConHover = True
        Me.ReceiveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReceiveButton.Image = My.Resources.Resources.btn_orange
        Me.ReceiveButton.Location = New System.Drawing.Point(201, 99)
        Me.ReceiveButton.Name = "BtnRecever"
        Me.ReceiveButton.PressedAppearance = Appearance26
        Me.ReceiveButton.Size = New System.Drawing.Size(151, 33)
        Me.ReceiveButton.TabIndex = 58
        Me.ReceiveButton.Text = "Tic Recever    "
        Me.ReceiveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceiveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ReceiveButton.Visible = False
        '
        'BtnEnviarEmail
        '
        Me.SendEmailButton.Appearance = Appearance27
        Me.SendEmailButton.BackColor = System.Drawing.Color.Transparent
        Me.SendEmailButton.ConHover = True
        Me.SendEmailButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendEmailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmailButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SendEmailButton.Image = My.Resources.Resources.flag_jp_small
        Me.SendEmailButton.Location = New System.Drawing.Point(29, 99)
        Me.SendEmailButton.Name = "BtnEnviarEmail"
        Me.SendEmailButton.PressedAppearance = Appearance27
        Me.SendEmailButton.Size = New System.Drawing.Size(41, 33)
        Me.SendEmailButton.TabIndex = 56
        Me.SendEmailButton.Text = Nothing
        Me.SendEmailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendEmailButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.SendEmailButton.Visible = False
        '
        'BtniRecever
        '
        Me.ReceiveIrButton.Appearance = Appearance28
        Me.ReceiveIrButton.BackColor = System.Drawing.Color.Transparent
        Me.ReceiveIrButton.ConHover = True
        Me.ReceiveIrButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReceiveIrButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveIrButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReceiveIrButton.Image = My.Resources.Resources.flag_rusia_small
        Me.ReceiveIrButton.Location = New System.Drawing.Point(373, 99)
        Me.ReceiveIrButton.Name = "BtniRecever"
        Me.ReceiveIrButton.PressedAppearance = Appearance28
        Me.ReceiveIrButton.Size = New System.Drawing.Size(151, 33)
        Me.ReceiveIrButton.TabIndex = 59
        Me.ReceiveIrButton.Text = "Fra iRecever   "
        Me.ReceiveIrButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceiveIrButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ReceiveIrButton.Visible = False
        '
        'FuncionFacturaAlbaran
        '
        Me.InvoiceDeliveryNoteButton.Appearance = Appearance29
        Me.InvoiceDeliveryNoteButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceDeliveryNoteButton.ConHover = True
        Me.InvoiceDeliveryNoteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceDeliveryNoteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDeliveryNoteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InvoiceDeliveryNoteButton.Image = Nothing
        Me.InvoiceDeliveryNoteButton.Location = New System.Drawing.Point(201, 55)
        Me.InvoiceDeliveryNoteButton.Name = "FuncionFacturaAlbaran"
        Me.InvoiceDeliveryNoteButton.PressedAppearance = Appearance29
        Me.InvoiceDeliveryNoteButton.Size = New System.Drawing.Size(151, 33)
        Me.InvoiceDeliveryNoteButton.TabIndex = 60
        Me.InvoiceDeliveryNoteButton.Text = "Factura de Albarán"
        Me.InvoiceDeliveryNoteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceDeliveryNoteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LblFP1Imp
        '
        Me.Fp1AmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Fp1AmountLabel.BackColor = System.Drawing.Color.White
        Me.Fp1AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fp1AmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fp1AmountLabel.ForeColor = System.Drawing.Color.Black
        Me.Fp1AmountLabel.Location = New System.Drawing.Point(212, 5)
        Me.Fp1AmountLabel.Name = "LblFP1Imp"
        Me.Fp1AmountLabel.Size = New System.Drawing.Size(88, 20)
        Me.Fp1AmountLabel.TabIndex = 21
        Me.Fp1AmountLabel.Text = "1236,00"
        Me.Fp1AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Fp1AmountLabel.Value = New Decimal(New Integer() {1236, 0, 0, 0})
        Me.Fp1AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.Fp1AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFP1Des
        '
        Me.Fp1DescriptionLabel.BackColor = System.Drawing.Color.White
        Me.Fp1DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fp1DescriptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fp1DescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.Fp1DescriptionLabel.Location = New System.Drawing.Point(7, 5)
        Me.Fp1DescriptionLabel.Name = "LblFP1Des"
        Me.Fp1DescriptionLabel.Size = New System.Drawing.Size(199, 20)
        Me.Fp1DescriptionLabel.TabIndex = 18
        Me.Fp1DescriptionLabel.Text = "fp"
        Me.Fp1DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvFormasDePago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 693)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(400, 180)
        Me.Name = "FormTpvFormasDePago"
        Me.ShowInTaskbar = False
        Me.Text = "FORMAS DE PAGO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PaymentsPanel.ResumeLayout(False)
        Me.TotalGroupPanel.ResumeLayout(False)
        Me.PaymentMethodsPanel.ResumeLayout(False)
        CType(Me.PaymentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VatRefundPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.PrinterSelectPanel.ResumeLayout(False)
        Me.NoMoreTicketsPanel.ResumeLayout(False)
        Me.PointsPanel.ResumeLayout(False)
        Me.EasyGoPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents PaymentsPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentsTotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PaymentsTotalCaption As System.Windows.Forms.Label
    Friend WithEvents TotalGroupPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseDocumentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNoteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CloseWithoutPrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentMethodsPanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentMethod1Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod2Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod3Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod4Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod5Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod6Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PaymentMethod7Button As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TicketGiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VatRefundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VatRefundPanel As System.Windows.Forms.Panel
    Friend WithEvents VatRefundLabel As System.Windows.Forms.Label
    Friend WithEvents VatRefundClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents NoMoreTicketsPanel As System.Windows.Forms.Panel
    Friend WithEvents NoMoreTicketsClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NoMoreTicketsLabel As System.Windows.Forms.Label
    Friend WithEvents NoMoreTicketsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrinterSelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrinterSelectPanel As System.Windows.Forms.Panel
    Friend WithEvents PointsPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PointsAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PointsTotalLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents EasyGoPanel As System.Windows.Forms.Panel
    Friend WithEvents EasyGoBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents EasyGoBalanceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReceiveIrButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceDeliveryNoteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Fp1AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Fp1DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentsGrid As CapaUtil.TellaNoGrid
End Class
