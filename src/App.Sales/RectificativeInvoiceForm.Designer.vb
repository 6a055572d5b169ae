<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RectificativeInvoiceForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelContent = New System.Windows.Forms.Panel()
        Me.CommentsGroup = New System.Windows.Forms.GroupBox()
        Me.TextComment1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextComment3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextComment2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InvoiceDataGroup = New System.Windows.Forms.GroupBox()
        Me.TotalValue = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceDateCaption = New System.Windows.Forms.Label()
        Me.Cliente = New System.Windows.Forms.Label()
        Me.ClientCaption = New System.Windows.Forms.Label()
        Me.TotalInvoiceCaption = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.InvoiceNumberValue = New System.Windows.Forms.Label()
        Me.AddressValue = New System.Windows.Forms.Label()
        Me.InvoiceNumberCaption = New System.Windows.Forms.Label()
        Me.PopulationCaption = New System.Windows.Forms.Label()
        Me.NifValue = New System.Windows.Forms.Label()
        Me.PopulationValue = New System.Windows.Forms.Label()
        Me.NifCaption = New System.Windows.Forms.Label()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchInvoiceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelContent.SuspendLayout()
        Me.CommentsGroup.SuspendLayout()
        CType(Me.TextComment1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextComment3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextComment2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoiceDataGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.SearchInvoiceButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 624)
        Me.PanelPie.Size = New System.Drawing.Size(673, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.PanelContent)
        Me.PanelPpal.Size = New System.Drawing.Size(673, 693)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelContent, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeyboardPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelContent
        '
        Me.PanelContent.BackColor = System.Drawing.Color.White
        Me.PanelContent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContent.Controls.Add(Me.CommentsGroup)
        Me.PanelContent.Controls.Add(Me.InvoiceDataGroup)
        Me.PanelContent.Location = New System.Drawing.Point(3, 6)
        Me.PanelContent.Name = "Panel1"
        Me.PanelContent.Size = New System.Drawing.Size(666, 371)
        Me.PanelContent.TabIndex = 23
        '
        'CommentsGroup
        '
        Me.CommentsGroup.Controls.Add(Me.TextComment1)
        Me.CommentsGroup.Controls.Add(Me.Label2)
        Me.CommentsGroup.Controls.Add(Me.TextComment3)
        Me.CommentsGroup.Controls.Add(Me.Label3)
        Me.CommentsGroup.Controls.Add(Me.Label4)
        Me.CommentsGroup.Controls.Add(Me.TextComment2)
        Me.CommentsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsGroup.Location = New System.Drawing.Point(24, 212)
        Me.CommentsGroup.Name = "GroupBox2"
        Me.CommentsGroup.Size = New System.Drawing.Size(614, 147)
        Me.CommentsGroup.TabIndex = 22
        Me.CommentsGroup.TabStop = False
        Me.CommentsGroup.Text = "Comentarios Factura Rectificativa"
        '
        'TextComment1
        '
        Me.TextComment1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextComment1.Location = New System.Drawing.Point(154, 33)
        Me.TextComment1.MaxLength = 40
        Me.TextComment1.Name = "Co1"
        Me.TextComment1.Size = New System.Drawing.Size(439, 22)
        Me.TextComment1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Comentario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextComment3
        '
        Me.TextComment3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextComment3.Location = New System.Drawing.Point(154, 109)
        Me.TextComment3.MaxLength = 40
        Me.TextComment3.Name = "Co3"
        Me.TextComment3.Size = New System.Drawing.Size(439, 22)
        Me.TextComment3.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Comentario"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 22)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Comentario"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextComment2
        '
        Me.TextComment2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextComment2.Location = New System.Drawing.Point(154, 71)
        Me.TextComment2.MaxLength = 40
        Me.TextComment2.Name = "Co2"
        Me.TextComment2.Size = New System.Drawing.Size(439, 22)
        Me.TextComment2.TabIndex = 6
        '
        'InvoiceDataGroup
        '
        Me.InvoiceDataGroup.Controls.Add(Me.TotalValue)
        Me.InvoiceDataGroup.Controls.Add(Me.InvoiceDateValue)
        Me.InvoiceDataGroup.Controls.Add(Me.InvoiceDateCaption)
        Me.InvoiceDataGroup.Controls.Add(Me.Cliente)
        Me.InvoiceDataGroup.Controls.Add(Me.ClientCaption)
        Me.InvoiceDataGroup.Controls.Add(Me.TotalInvoiceCaption)
        Me.InvoiceDataGroup.Controls.Add(Me.Label8)
        Me.InvoiceDataGroup.Controls.Add(Me.InvoiceNumberValue)
        Me.InvoiceDataGroup.Controls.Add(Me.AddressValue)
        Me.InvoiceDataGroup.Controls.Add(Me.InvoiceNumberCaption)
        Me.InvoiceDataGroup.Controls.Add(Me.PopulationCaption)
        Me.InvoiceDataGroup.Controls.Add(Me.NifValue)
        Me.InvoiceDataGroup.Controls.Add(Me.PopulationValue)
        Me.InvoiceDataGroup.Controls.Add(Me.NifCaption)
        Me.InvoiceDataGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDataGroup.Location = New System.Drawing.Point(24, 12)
        Me.InvoiceDataGroup.Name = "GroupBox1"
        Me.InvoiceDataGroup.Size = New System.Drawing.Size(614, 188)
        Me.InvoiceDataGroup.TabIndex = 21
        Me.InvoiceDataGroup.TabStop = False
        Me.InvoiceDataGroup.Text = "Datos Factura a Rectificar"
        '
        'TotalValue
        '
        Me.TotalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValue.Location = New System.Drawing.Point(457, 150)
        Me.TotalValue.Name = "TotalFra"
        Me.TotalValue.Size = New System.Drawing.Size(137, 22)
        Me.TotalValue.TabIndex = 24
        Me.TotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValue.Value = Nothing
        Me.TotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceDateValue
        '
        Me.InvoiceDateValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceDateValue.Location = New System.Drawing.Point(155, 26)
        Me.InvoiceDateValue.Name = "FecFactura"
        Me.InvoiceDateValue.Size = New System.Drawing.Size(116, 22)
        Me.InvoiceDateValue.TabIndex = 23
        Me.InvoiceDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceDateValue.Value = Nothing
        Me.InvoiceDateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'InvoiceDateCaption
        '
        Me.InvoiceDateCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDateCaption.Location = New System.Drawing.Point(24, 26)
        Me.InvoiceDateCaption.Name = "Label7"
        Me.InvoiceDateCaption.Size = New System.Drawing.Size(99, 22)
        Me.InvoiceDateCaption.TabIndex = 21
        Me.InvoiceDateCaption.Text = "Fecha Factura"
        Me.InvoiceDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cliente
        '
        Me.Cliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cliente.Location = New System.Drawing.Point(155, 56)
        Me.Cliente.Name = "Cliente"
        Me.Cliente.Size = New System.Drawing.Size(439, 22)
        Me.Cliente.TabIndex = 10
        Me.Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientCaption
        '
        Me.ClientCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCaption.Location = New System.Drawing.Point(23, 56)
        Me.ClientCaption.Name = "Label5"
        Me.ClientCaption.Size = New System.Drawing.Size(100, 22)
        Me.ClientCaption.TabIndex = 9
        Me.ClientCaption.Text = "Cliente"
        Me.ClientCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalInvoiceCaption
        '
        Me.TotalInvoiceCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalInvoiceCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalInvoiceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalInvoiceCaption.Location = New System.Drawing.Point(323, 150)
        Me.TotalInvoiceCaption.Name = "Label16"
        Me.TotalInvoiceCaption.Size = New System.Drawing.Size(117, 22)
        Me.TotalInvoiceCaption.TabIndex = 19
        Me.TotalInvoiceCaption.Text = "Total Factura"
        Me.TotalInvoiceCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 22)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Dirección"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceNumberValue
        '
        Me.InvoiceNumberValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceNumberValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceNumberValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberValue.Location = New System.Drawing.Point(407, 26)
        Me.InvoiceNumberValue.Name = "NumFra"
        Me.InvoiceNumberValue.Size = New System.Drawing.Size(187, 22)
        Me.InvoiceNumberValue.TabIndex = 18
        Me.InvoiceNumberValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddressValue
        '
        Me.AddressValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddressValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressValue.Location = New System.Drawing.Point(155, 86)
        Me.AddressValue.Name = "Direccion"
        Me.AddressValue.Size = New System.Drawing.Size(439, 22)
        Me.AddressValue.TabIndex = 12
        Me.AddressValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvoiceNumberCaption
        '
        Me.InvoiceNumberCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InvoiceNumberCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InvoiceNumberCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceNumberCaption.Location = New System.Drawing.Point(276, 26)
        Me.InvoiceNumberCaption.Name = "Label14"
        Me.InvoiceNumberCaption.Size = New System.Drawing.Size(125, 22)
        Me.InvoiceNumberCaption.TabIndex = 17
        Me.InvoiceNumberCaption.Text = "Num. Factura"
        Me.InvoiceNumberCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PopulationCaption
        '
        Me.PopulationCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PopulationCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopulationCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationCaption.Location = New System.Drawing.Point(23, 117)
        Me.PopulationCaption.Name = "Label10"
        Me.PopulationCaption.Size = New System.Drawing.Size(100, 22)
        Me.PopulationCaption.TabIndex = 13
        Me.PopulationCaption.Text = "Población"
        Me.PopulationCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NifValue
        '
        Me.NifValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NifValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifValue.Location = New System.Drawing.Point(155, 150)
        Me.NifValue.Name = "Nif"
        Me.NifValue.Size = New System.Drawing.Size(162, 22)
        Me.NifValue.TabIndex = 16
        Me.NifValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PopulationValue
        '
        Me.PopulationValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PopulationValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopulationValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationValue.Location = New System.Drawing.Point(155, 117)
        Me.PopulationValue.Name = "Poblacion"
        Me.PopulationValue.Size = New System.Drawing.Size(439, 22)
        Me.PopulationValue.TabIndex = 14
        Me.PopulationValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NifCaption
        '
        Me.NifCaption.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NifCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifCaption.Location = New System.Drawing.Point(23, 150)
        Me.NifCaption.Name = "Label12"
        Me.NifCaption.Size = New System.Drawing.Size(100, 22)
        Me.NifCaption.TabIndex = 15
        Me.NifCaption.Text = "N.I.F."
        Me.NifCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(3, 380)
        Me.KeyboardPanel.Name = "Teclado"
        Me.KeyboardPanel.Size = New System.Drawing.Size(666, 240)
        Me.KeyboardPanel.TabIndex = 24
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Nothing
        Me.KeyboardPanel.zCursores = True
        Me.KeyboardPanel.zEntradaTexto = False
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = False
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(181, 16)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(140, 35)
        Me.HelpButton.TabIndex = 53
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SearchInvoiceButton
        '
        Me.SearchInvoiceButton.Appearance = Appearance2
        Me.SearchInvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchInvoiceButton.ConHover = True
        Me.SearchInvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchInvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SearchInvoiceButton.Image = Nothing
        Me.SearchInvoiceButton.Location = New System.Drawing.Point(350, 16)
        Me.SearchInvoiceButton.Name = "BuscarFra"
        Me.SearchInvoiceButton.PressedAppearance = Appearance2
        Me.SearchInvoiceButton.Size = New System.Drawing.Size(140, 35)
        Me.SearchInvoiceButton.TabIndex = 52
        Me.SearchInvoiceButton.Text = "Buscar Factura"
        Me.SearchInvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchInvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(11, 16)
        Me.CancelButton.Name = "FuncionCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(520, 16)
        Me.AcceptButton.Name = "FuncionAceptar"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'RectificativeInvoiceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 693)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvFacturasRectificativas"
        Me.ShowInTaskbar = False
        Me.Text = "FACTURAS RECTIFICATIVAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelContent.ResumeLayout(False)
        Me.CommentsGroup.ResumeLayout(False)
        Me.CommentsGroup.PerformLayout()
        CType(Me.TextComment1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextComment3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextComment2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoiceDataGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelContent As System.Windows.Forms.Panel
    Friend WithEvents TextComment3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextComment2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextComment1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Cliente As System.Windows.Forms.Label
    Friend WithEvents ClientCaption As System.Windows.Forms.Label
    Friend WithEvents SearchInvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InvoiceDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TotalInvoiceCaption As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InvoiceNumberValue As System.Windows.Forms.Label
    Friend WithEvents AddressValue As System.Windows.Forms.Label
    Friend WithEvents InvoiceNumberCaption As System.Windows.Forms.Label
    Friend WithEvents PopulationCaption As System.Windows.Forms.Label
    Friend WithEvents NifValue As System.Windows.Forms.Label
    Friend WithEvents PopulationValue As System.Windows.Forms.Label
    Friend WithEvents NifCaption As System.Windows.Forms.Label
    Friend WithEvents CommentsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InvoiceDateCaption As System.Windows.Forms.Label
    Friend WithEvents TotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InvoiceDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
End Class
