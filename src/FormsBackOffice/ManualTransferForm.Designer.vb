<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ManualTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Referencia = New CapaUtil.TellaNoEditorTexto()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.Proveedor_Empleado = New CapaUtil.TellaNoEditorOption()
        Me.CustomerSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ConceptEditor = New CapaUtil.TellaNoEditorTexto()
        Me.ReceiptConceptLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DueDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.AmountEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Persona = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InvoiceDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReceiptNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Serie = New CapaUtil.TellaNoEditorTexto()
        Me.InvoiceNumberEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Opcion_Gastos = New CapaUtil.TellaNoEditorOption()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConceptEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Persona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 396)
        Me.PanelPie.Size = New System.Drawing.Size(813, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(813, 465)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.Opcion_Gastos)
        Me.GeneralTabPage.Controls.Add(Me.Referencia)
        Me.GeneralTabPage.Controls.Add(Me.ReferenceLabel)
        Me.GeneralTabPage.Controls.Add(Me.Proveedor_Empleado)
        Me.GeneralTabPage.Controls.Add(Me.CustomerSearchButton)
        Me.GeneralTabPage.Controls.Add(Me.ConceptEditor)
        Me.GeneralTabPage.Controls.Add(Me.ReceiptConceptLabel)
        Me.GeneralTabPage.Controls.Add(Me.Label8)
        Me.GeneralTabPage.Controls.Add(Me.DueDateEditor)
        Me.GeneralTabPage.Controls.Add(Me.AmountLabel)
        Me.GeneralTabPage.Controls.Add(Me.AmountEditor)
        Me.GeneralTabPage.Controls.Add(Me.Nombre)
        Me.GeneralTabPage.Controls.Add(Me.NameLabel)
        Me.GeneralTabPage.Controls.Add(Me.Label5)
        Me.GeneralTabPage.Controls.Add(Me.Persona)
        Me.GeneralTabPage.Controls.Add(Me.Label4)
        Me.GeneralTabPage.Controls.Add(Me.InvoiceDateEditor)
        Me.GeneralTabPage.Controls.Add(Me.Label2)
        Me.GeneralTabPage.Controls.Add(Me.ReceiptNumberEditor)
        Me.GeneralTabPage.Controls.Add(Me.Label1)
        Me.GeneralTabPage.Controls.Add(Me.Serie)
        Me.GeneralTabPage.Controls.Add(Me.InvoiceNumberEditor)
        Me.GeneralTabPage.Controls.Add(Me.Label3)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(776, 326)
        '
        'Referencia
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Referencia.Appearance = Appearance1
        Me.Referencia.Location = New System.Drawing.Point(129, 244)
        Me.Referencia.MaxLength = 35
        Me.Referencia.Name = "Referencia"
        Me.Referencia.Size = New System.Drawing.Size(310, 22)
        Me.Referencia.TabIndex = 513
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.BackColor = System.Drawing.Color.White
        Me.ReferenceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceLabel.Location = New System.Drawing.Point(17, 248)
        Me.ReferenceLabel.Name = "Label9"
        Me.ReferenceLabel.Size = New System.Drawing.Size(69, 15)
        Me.ReferenceLabel.TabIndex = 512
        Me.ReferenceLabel.Text = "Referencia"
        '
        'Proveedor_Empleado
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Proveedor_Empleado.Appearance = Appearance2
        Me.Proveedor_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Proveedor_Empleado.BloquearEdicion = False
        Me.Proveedor_Empleado.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Proveedor_Empleado.ItemAppearance = Appearance21
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Proveedor"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Empleado"
        Me.Proveedor_Empleado.Items.Add(ValueListItem1)
        Me.Proveedor_Empleado.Items.Add(ValueListItem2)
        Me.Proveedor_Empleado.ItemSpacingVertical = 2
        Me.Proveedor_Empleado.Location = New System.Drawing.Point(20, 114)
        Me.Proveedor_Empleado.Name = "Proveedor_Empleado"
        Me.Proveedor_Empleado.Size = New System.Drawing.Size(132, 38)
        Me.Proveedor_Empleado.TabIndex = 511
        Me.Proveedor_Empleado.TextIndentation = 2
        '
        'CustomerSearchButton
        '
        Me.CustomerSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerSearchButton.CausesValidation = False
        Me.CustomerSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerSearchButton.Location = New System.Drawing.Point(218, 161)
        Me.CustomerSearchButton.Name = "BuscarCliente"
        Me.CustomerSearchButton.Size = New System.Drawing.Size(38, 21)
        Me.CustomerSearchButton.TabIndex = 457
        Me.CustomerSearchButton.TabStop = False
        Me.CustomerSearchButton.Text = "..."
        Me.CustomerSearchButton.UseVisualStyleBackColor = False
        '
        'ConceptEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.ConceptEditor.Appearance = Appearance3
        Me.ConceptEditor.Location = New System.Drawing.Point(129, 282)
        Me.ConceptEditor.MaxLength = 140
        Me.ConceptEditor.Name = "Concepto1"
        Me.ConceptEditor.Size = New System.Drawing.Size(623, 22)
        Me.ConceptEditor.TabIndex = 440
        '
        'ReceiptConceptLabel
        '
        Me.ReceiptConceptLabel.AutoSize = True
        Me.ReceiptConceptLabel.BackColor = System.Drawing.Color.White
        Me.ReceiptConceptLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptConceptLabel.Location = New System.Drawing.Point(17, 286)
        Me.ReceiptConceptLabel.Name = "Label10"
        Me.ReceiptConceptLabel.Size = New System.Drawing.Size(103, 15)
        Me.ReceiptConceptLabel.TabIndex = 439
        Me.ReceiptConceptLabel.Text = "Concepto Recibo"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(276, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 15)
        Me.Label8.TabIndex = 436
        Me.Label8.Text = "Fecha Vto."
        '
        'DueDateEditor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.DueDateEditor.Appearance = Appearance4
        Me.DueDateEditor.DataFilter = zFiltroGridFecha1
        Me.DueDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DueDateEditor.Location = New System.Drawing.Point(348, 205)
        Me.DueDateEditor.Name = "FechaVto"
        Me.DueDateEditor.Size = New System.Drawing.Size(91, 21)
        Me.DueDateEditor.TabIndex = 435
        '
        'AmountLabel
        '
        Me.AmountLabel.AutoSize = True
        Me.AmountLabel.BackColor = System.Drawing.Color.White
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(17, 208)
        Me.AmountLabel.Name = "Label7"
        Me.AmountLabel.Size = New System.Drawing.Size(51, 15)
        Me.AmountLabel.TabIndex = 434
        Me.AmountLabel.Text = "Importe"
        '
        'AmountEditor
        '
        Me.AmountEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AmountEditor.Location = New System.Drawing.Point(129, 205)
        Me.AmountEditor.Name = "Importe"
        Me.AmountEditor.Size = New System.Drawing.Size(93, 21)
        Me.AmountEditor.TabIndex = 433
        Me.AmountEditor.Value = Nothing
        '
        'Nombre
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Nombre.Appearance = Appearance5
        Me.Nombre.Location = New System.Drawing.Point(348, 160)
        Me.Nombre.MaxLength = 40
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(404, 22)
        Me.Nombre.TabIndex = 432
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.BackColor = System.Drawing.Color.White
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(276, 164)
        Me.NameLabel.Name = "Label6"
        Me.NameLabel.Size = New System.Drawing.Size(52, 15)
        Me.NameLabel.TabIndex = 431
        Me.NameLabel.Text = "Nombre"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 430
        Me.Label5.Text = "Código"
        '
        'Persona
        '
        Me.Persona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Persona.Location = New System.Drawing.Point(129, 161)
        Me.Persona.Name = "Persona"
        Me.Persona.Size = New System.Drawing.Size(83, 21)
        Me.Persona.TabIndex = 429
        Me.Persona.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "Fecha Factura"
        '
        'InvoiceDateEditor
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.InvoiceDateEditor.Appearance = Appearance6
        Me.InvoiceDateEditor.DataFilter = zFiltroGridFecha2
        Me.InvoiceDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InvoiceDateEditor.Location = New System.Drawing.Point(129, 74)
        Me.InvoiceDateEditor.Name = "FechaFactura"
        Me.InvoiceDateEditor.Size = New System.Drawing.Size(93, 21)
        Me.InvoiceDateEditor.TabIndex = 427
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(306, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 426
        Me.Label2.Text = "Núm. Recibo"
        '
        'ReceiptNumberEditor
        '
        Me.ReceiptNumberEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ReceiptNumberEditor.Location = New System.Drawing.Point(405, 36)
        Me.ReceiptNumberEditor.Name = "NumRecibo"
        Me.ReceiptNumberEditor.Size = New System.Drawing.Size(91, 21)
        Me.ReceiptNumberEditor.TabIndex = 425
        Me.ReceiptNumberEditor.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(569, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 424
        Me.Label1.Text = "Núm. Factura"
        '
        'Serie
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Serie.Appearance = Appearance7
        Me.Serie.Location = New System.Drawing.Point(129, 35)
        Me.Serie.MaxLength = 6
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(93, 22)
        Me.Serie.TabIndex = 423
        '
        'InvoiceNumberEditor
        '
        Me.InvoiceNumberEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InvoiceNumberEditor.Location = New System.Drawing.Point(666, 36)
        Me.InvoiceNumberEditor.Name = "NumFactura"
        Me.InvoiceNumberEditor.Size = New System.Drawing.Size(86, 21)
        Me.InvoiceNumberEditor.TabIndex = 422
        Me.InvoiceNumberEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 421
        Me.Label3.Text = "Serie"
        '
        'MainTabControl
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance8
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance10
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.GeneralTabPage)
        Me.MainTabControl.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 15)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(780, 352)
        Me.MainTabControl.TabIndex = 23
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
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(776, 326)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance11
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(592, 15)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance11
        Me.AcceptButton.Size = New System.Drawing.Size(196, 36)
        Me.AcceptButton.TabIndex = 4
        Me.AcceptButton.Text = "ACEPTAR Y SALIR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance36
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(23, 15)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance36
        Me.CancelButton.Size = New System.Drawing.Size(196, 36)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.MainTabControl)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(801, 387)
        Me.Panel1.TabIndex = 423
        '
        'Opcion_Gastos
        '
        Appearance37.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 9.0!
        Me.Opcion_Gastos.Appearance = Appearance37
        Me.Opcion_Gastos.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Gastos.BloquearEdicion = False
        Me.Opcion_Gastos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Gastos.ItemAppearance = Appearance38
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
        Me.Opcion_Gastos.Location = New System.Drawing.Point(309, 74)
        Me.Opcion_Gastos.Name = "Opcion_Gastos"
        Me.Opcion_Gastos.Size = New System.Drawing.Size(148, 52)
        Me.Opcion_Gastos.TabIndex = 514
        Me.Opcion_Gastos.TextIndentation = 2
        '
        'ManualTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(813, 465)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTransferenciasManualSEPA"
        Me.Text = "TRANSFERENCIAS MANUALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GeneralTabPage.PerformLayout()
        CType(Me.Referencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConceptEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Persona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceNumberEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents InvoiceNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ReceiptNumberEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Serie As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InvoiceDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Persona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AmountEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DueDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ConceptEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReceiptConceptLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CustomerSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Proveedor_Empleado As CapaUtil.TellaNoEditorOption
    Friend WithEvents Referencia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents Opcion_Gastos As CapaUtil.TellaNoEditorOption
End Class
