<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecurringTemplateTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha5 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha11 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WarehouseDescription = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesDescription2 = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarAlmacen = New CapaUtil.TellaNoBotonClick()
        Me.DeliverySeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Almacen = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DeliverySeriesEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DeliveryDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalClientEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialClientEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ClientSearchButton2 = New CapaUtil.TellaNoBotonClick()
        Me.ClientDescription2 = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ClientSearchButton1 = New CapaUtil.TellaNoBotonClick()
        Me.ClientDescription1 = New CapaUtil.TellaNoLabelFormat()
        Me.ClientInitialLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FinalDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InitialDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DeliveryDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliverySeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()


        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)

        Me.PanelPie.Location = New System.Drawing.Point(0, 436)
        Me.PanelPie.Size = New System.Drawing.Size(635, 69)

        Me.PanelPpal.Controls.Add(Me.Panel1)

        Me.PanelPpal.Size = New System.Drawing.Size(635, 505)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)

        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FinalDateEditor)
        Me.Panel1.Controls.Add(Me.InitialDateEditor)
        Me.Panel1.Controls.Add(Me.FinalDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.InitialDateSearchButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.FinalClientEditor)
        Me.Panel1.Controls.Add(Me.InitialClientEditor)
        Me.Panel1.Controls.Add(Me.ClientSearchButton2)
        Me.Panel1.Controls.Add(Me.ClientDescription2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ClientSearchButton1)
        Me.Panel1.Controls.Add(Me.ClientDescription1)
        Me.Panel1.Controls.Add(Me.ClientInitialLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(622, 425)
        Me.Panel1.TabIndex = 22
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DeliveryDateEditor)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.WarehouseDescription)
        Me.GroupBox3.Controls.Add(Me.SeriesDescription2)
        Me.GroupBox3.Controls.Add(Me.BuscarAlmacen)
        Me.GroupBox3.Controls.Add(Me.DeliverySeriesSearchButton)
        Me.GroupBox3.Controls.Add(Me.Almacen)
        Me.GroupBox3.Controls.Add(Me.DeliverySeriesEditor)
        Me.GroupBox3.Controls.Add(Me.DeliveryDateSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(602, 159)
        Me.GroupBox3.TabIndex = 102
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Albaranes (Destino)"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 23)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Código Almacén"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 22)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "Serie Albaranes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarehouseDescription
        '
        Me.WarehouseDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseDescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseDescription.Location = New System.Drawing.Point(250, 73)
        Me.WarehouseDescription.Name = "DescAlmacen"
        Me.WarehouseDescription.Size = New System.Drawing.Size(340, 23)
        Me.WarehouseDescription.TabIndex = 115
        Me.WarehouseDescription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarehouseDescription.Value = Nothing
        Me.WarehouseDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesDescription2
        '
        Me.SeriesDescription2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesDescription2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesDescription2.Location = New System.Drawing.Point(250, 31)
        Me.SeriesDescription2.Name = "DescSerie2"
        Me.SeriesDescription2.Size = New System.Drawing.Size(340, 22)
        Me.SeriesDescription2.TabIndex = 88
        Me.SeriesDescription2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SeriesDescription2.Value = Nothing
        Me.SeriesDescription2.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarAlmacen
        '
        Me.BuscarAlmacen.BackColor = System.Drawing.Color.Transparent
        Me.BuscarAlmacen.CausesValidation = False
        Me.BuscarAlmacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarAlmacen.Location = New System.Drawing.Point(199, 73)
        Me.BuscarAlmacen.Name = "BuscarAlmacen"
        Me.BuscarAlmacen.Size = New System.Drawing.Size(45, 23)
        Me.BuscarAlmacen.TabIndex = 114
        Me.BuscarAlmacen.TabStop = False
        Me.BuscarAlmacen.Text = ". . ."
        Me.BuscarAlmacen.UseVisualStyleBackColor = False
        '
        'DeliverySeriesSearchButton
        '
        Me.DeliverySeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliverySeriesSearchButton.CausesValidation = False
        Me.DeliverySeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliverySeriesSearchButton.Location = New System.Drawing.Point(199, 31)
        Me.DeliverySeriesSearchButton.Name = "BuscarSerieAlbaranes"
        Me.DeliverySeriesSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.DeliverySeriesSearchButton.TabIndex = 87
        Me.DeliverySeriesSearchButton.TabStop = False
        Me.DeliverySeriesSearchButton.Text = ". . ."
        Me.DeliverySeriesSearchButton.UseVisualStyleBackColor = False
        '
        'Almacen
        '
        Me.Almacen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Almacen.Location = New System.Drawing.Point(131, 73)
        Me.Almacen.MaxLength = 6
        Me.Almacen.Name = "Almacen"
        Me.Almacen.Size = New System.Drawing.Size(62, 22)
        Me.Almacen.TabIndex = 113
        '
        'DeliverySeriesEditor
        '
        Me.DeliverySeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliverySeriesEditor.Location = New System.Drawing.Point(131, 31)
        Me.DeliverySeriesEditor.MaxLength = 6
        Me.DeliverySeriesEditor.Name = "SerieAlbaranes"
        Me.DeliverySeriesEditor.Size = New System.Drawing.Size(62, 22)
        Me.DeliverySeriesEditor.TabIndex = 27
        '
        'DeliveryDateSearchButton
        '
        Me.DeliveryDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveryDateSearchButton.CausesValidation = False
        Me.DeliveryDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryDateSearchButton.Location = New System.Drawing.Point(237, 112)
        Me.DeliveryDateSearchButton.Name = "BuscarFechaAlbaran"
        Me.DeliveryDateSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.DeliveryDateSearchButton.TabIndex = 106
        Me.DeliveryDateSearchButton.TabStop = False
        Me.DeliveryDateSearchButton.Text = ". . ."
        Me.DeliveryDateSearchButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Fecha Albaranes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalClientEditor
        '
        Me.FinalClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientEditor.Location = New System.Drawing.Point(134, 67)
        Me.FinalClientEditor.MaxLength = 6
        Me.FinalClientEditor.Name = "ClienteFinal"
        Me.FinalClientEditor.Size = New System.Drawing.Size(62, 22)
        Me.FinalClientEditor.TabIndex = 26
        '
        'InitialClientEditor
        '
        Me.InitialClientEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientEditor.Location = New System.Drawing.Point(134, 28)
        Me.InitialClientEditor.MaxLength = 6
        Me.InitialClientEditor.Name = "ClienteInicial"
        Me.InitialClientEditor.Size = New System.Drawing.Size(62, 22)
        Me.InitialClientEditor.TabIndex = 100
        '
        'ClientSearchButton2
        '
        Me.ClientSearchButton2.BackColor = System.Drawing.Color.Transparent
        Me.ClientSearchButton2.CausesValidation = False
        Me.ClientSearchButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButton2.Location = New System.Drawing.Point(205, 67)
        Me.ClientSearchButton2.Name = "BuscarCliente2"
        Me.ClientSearchButton2.Size = New System.Drawing.Size(45, 22)
        Me.ClientSearchButton2.TabIndex = 85
        Me.ClientSearchButton2.TabStop = False
        Me.ClientSearchButton2.Text = ". . ."
        Me.ClientSearchButton2.UseVisualStyleBackColor = False
        '
        'ClientDescription2
        '
        Me.ClientDescription2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescription2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescription2.Location = New System.Drawing.Point(256, 67)
        Me.ClientDescription2.Name = "DescCliente2"
        Me.ClientDescription2.Size = New System.Drawing.Size(358, 22)
        Me.ClientDescription2.TabIndex = 84
        Me.ClientDescription2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescription2.Value = Nothing
        Me.ClientDescription2.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 22)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Cliente Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientSearchButton1
        '
        Me.ClientSearchButton1.BackColor = System.Drawing.Color.Transparent
        Me.ClientSearchButton1.CausesValidation = False
        Me.ClientSearchButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSearchButton1.Location = New System.Drawing.Point(205, 28)
        Me.ClientSearchButton1.Name = "BuscarCliente1"
        Me.ClientSearchButton1.Size = New System.Drawing.Size(45, 22)
        Me.ClientSearchButton1.TabIndex = 82
        Me.ClientSearchButton1.TabStop = False
        Me.ClientSearchButton1.Text = ". . ."
        Me.ClientSearchButton1.UseVisualStyleBackColor = False
        '
        'ClientDescription1
        '
        Me.ClientDescription1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientDescription1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientDescription1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientDescription1.Location = New System.Drawing.Point(256, 28)
        Me.ClientDescription1.Name = "DescCliente1"
        Me.ClientDescription1.Size = New System.Drawing.Size(358, 22)
        Me.ClientDescription1.TabIndex = 81
        Me.ClientDescription1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientDescription1.Value = Nothing
        Me.ClientDescription1.VerFechaLimite = New Date(CType(0, Long))
        '
        'ClientInitialLabel
        '
        Me.ClientInitialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientInitialLabel.Location = New System.Drawing.Point(9, 28)
        Me.ClientInitialLabel.Name = "Label7"
        Me.ClientInitialLabel.Size = New System.Drawing.Size(107, 22)
        Me.ClientInitialLabel.TabIndex = 80
        Me.ClientInitialLabel.Text = "Cliente Inicial"
        Me.ClientInitialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(22, 14)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(116, 38)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance4
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(498, 14)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance4
        Me.TransferButton.Size = New System.Drawing.Size(117, 38)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FinalDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance2
        Me.FinalDateEditor.DataFilter = zFiltroGridFecha2
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FinalDateEditor.Location = New System.Drawing.Point(205, 172)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 120

        '
        'InitialDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance7
        Me.InitialDateEditor.DataFilter = zFiltroGridFecha5
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.InitialDateEditor.Location = New System.Drawing.Point(205, 132)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(104, 22)
        Me.InitialDateEditor.TabIndex = 119
        '
        'FinalDateSearchButton
        '
        Me.FinalDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateSearchButton.CausesValidation = False
        Me.FinalDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateSearchButton.Location = New System.Drawing.Point(312, 171)
        Me.FinalDateSearchButton.Name = "BuscarFecha2"
        Me.FinalDateSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.FinalDateSearchButton.TabIndex = 118
        Me.FinalDateSearchButton.TabStop = False
        Me.FinalDateSearchButton.Text = ". . ."
        Me.FinalDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 23)
        Me.Label1.TabIndex = 117
        Me.Label1.Text = "Fecha Final Vencimiento"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialDateSearchButton
        '
        Me.InitialDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateSearchButton.CausesValidation = False
        Me.InitialDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateSearchButton.Location = New System.Drawing.Point(315, 131)
        Me.InitialDateSearchButton.Name = "BuscarFecha1"
        Me.InitialDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialDateSearchButton.TabIndex = 116
        Me.InitialDateSearchButton.TabStop = False
        Me.InitialDateSearchButton.Text = ". . ."
        Me.InitialDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 23)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Fecha Inicial Vencimiento"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveryDateEditor
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Me.DeliveryDateEditor.Appearance = Appearance10
        Me.DeliveryDateEditor.DataFilter = zFiltroGridFecha11
        Me.DeliveryDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DeliveryDateEditor.Location = New System.Drawing.Point(131, 112)
        Me.DeliveryDateEditor.Name = "FechaAlbaranes"
        Me.DeliveryDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.DeliveryDateEditor.TabIndex = 121
        '
        'RecurringTemplateTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionButtonColor = System.Drawing.Color.Transparent
        Me.CaptionButtonHoverColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(635, 505)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTraspasoPlantillasRecurrentes"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO PLANTILLAS RECURRENTES A ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Almacen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliverySeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialClientEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ClientSearchButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescription2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ClientSearchButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientDescription1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientInitialLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialClientEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DeliverySeriesEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DeliverySeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeliveryDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesDescription2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents WarehouseDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarAlmacen As CapaUtil.TellaNoBotonClick
    Friend WithEvents Almacen As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FinalDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InitialDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DeliveryDateEditor As CapaUtil.TellaNoEditorFecha


End Class
