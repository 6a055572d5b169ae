<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CollectionsManagementForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim VistaRemesas_Grid As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaRemesas", -1)
        Dim Tipo_Remesa_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim Serie_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim Num_Factura_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Factura")
        Dim Linea_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Fecha_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Importe_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Medio_De_Cobro_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Cobro")
        Dim Desc_MedioCobro_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioCobro")
        Dim Num_Remesa_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Remesa")
        Dim Pagado_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim Codigo_Cliente_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim Nombre_Fiscal_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim Inicio_Cta_IBAN_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim Cuenta_Corriente_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim Poblacion_Cliente_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim CP_Cliente_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim Direccion1_Cliente_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim Recibo_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo")
        Dim Fecha_Pago_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim Fecha_Factura_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim Seleccion_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccion")
        Dim Recibo_Impreso_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibo_Impreso")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InitialClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialClientCodeLabel = New System.Windows.Forms.Label()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientNameLabel = New System.Windows.Forms.Label()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PaymentMethodNameLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DefaultPaymentMethodEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PaymentDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MarkAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectSelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UnmarkAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EndClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EndClientLabel = New System.Windows.Forms.Label()
        Me.EndClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndClientNameLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadDuesButton = New CapaUtil.TellaNoBotonClick()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.TotalSelectionValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TotalPendingValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.VistaRemesasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CollectionsDataSet = New CapaDatos_Gestion.DsFacturasGestion()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultPaymentMethodEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.EndClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VistaRemesasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollectionsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.MarkAllButton)
        Me.PanelPie.Controls.Add(Me.UnmarkAllButton)
        Me.PanelPie.Controls.Add(Me.CollectSelectionButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 640)
        Me.PanelPie.Size = New System.Drawing.Size(996, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(996, 709)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'InitialClientCodeEditor
        '
        Me.InitialClientCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialClientCodeEditor.Location = New System.Drawing.Point(163, 18)
        Me.InitialClientCodeEditor.Name = "CodClienteIni"
        Me.InitialClientCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialClientCodeEditor.TabIndex = 0
        Me.InitialClientCodeEditor.Value = Nothing
        '
        'InitialClientCodeLabel
        '
        Me.InitialClientCodeLabel.AutoSize = True
        Me.InitialClientCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientCodeLabel.Location = New System.Drawing.Point(26, 22)
        Me.InitialClientCodeLabel.Name = "Fecha_CaducidadLabel"
        Me.InitialClientCodeLabel.Size = New System.Drawing.Size(124, 15)
        Me.InitialClientCodeLabel.TabIndex = 23
        Me.InitialClientCodeLabel.Text = "Código Cliente Inicial"
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(254, 18)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialClientSearchButton.TabIndex = 53
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = ". . ."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = True
        '
        'InitialClientNameLabel
        '
        Me.InitialClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialClientNameLabel.Location = New System.Drawing.Point(303, 18)
        Me.InitialClientNameLabel.Name = "NomClienteIni"
        Me.InitialClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialClientNameLabel.TabIndex = 54
        Me.InitialClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(746, 22)
        Me.StartDateLabel.Name = "Label7"
        Me.StartDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.StartDateLabel.TabIndex = 56
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance4
        Me.StartDateEditor.DataFilter = ZFiltroGridFecha1
        Me.StartDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartDateEditor.Location = New System.Drawing.Point(847, 18)
        Me.StartDateEditor.Name = "FechaInicial"
        Me.StartDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.StartDateEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(746, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance17
        Me.EndDateEditor.DataFilter = ZFiltroGridFecha2
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndDateEditor.Location = New System.Drawing.Point(847, 46)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.EndDateEditor.TabIndex = 2
        '
        'PaymentMethodNameLabel
        '
        Me.PaymentMethodNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentMethodNameLabel.Location = New System.Drawing.Point(255, 25)
        Me.PaymentMethodNameLabel.Name = "NomMedioCobro"
        Me.PaymentMethodNameLabel.Size = New System.Drawing.Size(256, 22)
        Me.PaymentMethodNameLabel.TabIndex = 62
        Me.PaymentMethodNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodSearchButton
        '
        Me.PaymentMethodSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(206, 25)
        Me.PaymentMethodSearchButton.Name = "BuscarMedioCobro"
        Me.PaymentMethodSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.PaymentMethodSearchButton.TabIndex = 61
        Me.PaymentMethodSearchButton.TabStop = False
        Me.PaymentMethodSearchButton.Text = ". . ."
        Me.PaymentMethodSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 34)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Medio de Cobro por Defecto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefaultPaymentMethodEditor
        '
        Me.DefaultPaymentMethodEditor.Location = New System.Drawing.Point(143, 25)
        Me.DefaultPaymentMethodEditor.Name = "MedioCobro"
        Me.DefaultPaymentMethodEditor.Size = New System.Drawing.Size(57, 22)
        Me.DefaultPaymentMethodEditor.TabIndex = 3
        Me.DefaultPaymentMethodEditor.Value = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(520, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Fecha Cobro"
        '
        'PaymentDateEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.PaymentDateEditor.Appearance = Appearance3
        Me.PaymentDateEditor.DataFilter = zFiltroGridFecha3
        Me.PaymentDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentDateEditor.Location = New System.Drawing.Point(637, 24)
        Me.PaymentDateEditor.Name = "FechaCobro"
        Me.PaymentDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.PaymentDateEditor.TabIndex = 4
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(213, 16)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(182, 34)
        Me.HelpButton.TabIndex = 71
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'MarkAllButton
        '
        Me.MarkAllButton.Appearance = Appearance13
        Me.MarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.MarkAllButton.ConHover = True
        Me.MarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.MarkAllButton.Image = Nothing
        Me.MarkAllButton.Location = New System.Drawing.Point(406, 16)
        Me.MarkAllButton.Name = "MarcarTodo"
        Me.MarkAllButton.PressedAppearance = Appearance13
        Me.MarkAllButton.Size = New System.Drawing.Size(182, 34)
        Me.MarkAllButton.TabIndex = 69
        Me.MarkAllButton.Text = "Marcar Todo"
        Me.MarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectSelectionButton
        '
        Me.CollectSelectionButton.Appearance = Appearance6
        Me.CollectSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectSelectionButton.ConHover = True
        Me.CollectSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CollectSelectionButton.Image = Nothing
        Me.CollectSelectionButton.Location = New System.Drawing.Point(792, 16)
        Me.CollectSelectionButton.Name = "CobrarSeleccion"
        Me.CollectSelectionButton.PressedAppearance = Appearance6
        Me.CollectSelectionButton.Size = New System.Drawing.Size(182, 34)
        Me.CollectSelectionButton.TabIndex = 70
        Me.CollectSelectionButton.Text = "Cobrar Selección"
        Me.CollectSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UnmarkAllButton
        '
        Me.UnmarkAllButton.Appearance = Appearance7
        Me.UnmarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.UnmarkAllButton.ConHover = True
        Me.UnmarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnmarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnmarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UnmarkAllButton.Image = Nothing
        Me.UnmarkAllButton.Location = New System.Drawing.Point(599, 16)
        Me.UnmarkAllButton.Name = "DesmarcarTodo"
        Me.UnmarkAllButton.PressedAppearance = Appearance7
        Me.UnmarkAllButton.Size = New System.Drawing.Size(182, 34)
        Me.UnmarkAllButton.TabIndex = 68
        Me.UnmarkAllButton.Text = "Desmarcar Todo"
        Me.UnmarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnmarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance8
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 16)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance8
        Me.ExitButton.Size = New System.Drawing.Size(182, 34)
        Me.ExitButton.TabIndex = 67
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(704, 587)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Total Pendiente"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.EndClientCodeEditor)
        Me.Panel2.Controls.Add(Me.EndClientLabel)
        Me.Panel2.Controls.Add(Me.EndClientSearchButton)
        Me.Panel2.Controls.Add(Me.EndClientNameLabel)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.LoadDuesButton)
        Me.Panel2.Controls.Add(Me.InitialClientCodeEditor)
        Me.Panel2.Controls.Add(Me.InitialClientCodeLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.InitialClientSearchButton)
        Me.Panel2.Controls.Add(Me.EndDateEditor)
        Me.Panel2.Controls.Add(Me.InitialClientNameLabel)
        Me.Panel2.Controls.Add(Me.StartDateLabel)
        Me.Panel2.Controls.Add(Me.StartDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(4, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(969, 165)
        Me.Panel2.TabIndex = 66
        '
        'EndClientCodeEditor
        '
        Me.EndClientCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndClientCodeEditor.Location = New System.Drawing.Point(163, 46)
        Me.EndClientCodeEditor.Name = "CodClienteFin"
        Me.EndClientCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.EndClientCodeEditor.TabIndex = 71
        Me.EndClientCodeEditor.Value = Nothing
        '
        'EndClientLabel
        '
        Me.EndClientLabel.AutoSize = True
        Me.EndClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndClientLabel.Location = New System.Drawing.Point(26, 50)
        Me.EndClientLabel.Name = "Label6"
        Me.EndClientLabel.Size = New System.Drawing.Size(117, 15)
        Me.EndClientLabel.TabIndex = 72
        Me.EndClientLabel.Text = "Código Cliente Final"
        '
        'EndClientSearchButton
        '
        Me.EndClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndClientSearchButton.CausesValidation = False
        Me.EndClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndClientSearchButton.Location = New System.Drawing.Point(254, 46)
        Me.EndClientSearchButton.Name = "BuscarClienteFin"
        Me.EndClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.EndClientSearchButton.TabIndex = 73
        Me.EndClientSearchButton.TabStop = False
        Me.EndClientSearchButton.Text = ". . ."
        Me.EndClientSearchButton.UseVisualStyleBackColor = True
        '
        'EndClientNameLabel
        '
        Me.EndClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndClientNameLabel.Location = New System.Drawing.Point(303, 46)
        Me.EndClientNameLabel.Name = "NomClienteFin"
        Me.EndClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.EndClientNameLabel.TabIndex = 74
        Me.EndClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DefaultPaymentMethodEditor)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodNameLabel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PaymentDateEditor)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 63)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        '
        'LoadDuesButton
        '
        Me.LoadDuesButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadDuesButton.CausesValidation = False
        Me.LoadDuesButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LoadDuesButton.Location = New System.Drawing.Point(800, 93)
        Me.LoadDuesButton.Name = "Cargar"
        Me.LoadDuesButton.Size = New System.Drawing.Size(149, 27)
        Me.LoadDuesButton.TabIndex = 69
        Me.LoadDuesButton.TabStop = False
        Me.LoadDuesButton.Text = "Leer Vtos."
        Me.LoadDuesButton.UseVisualStyleBackColor = True
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.TotalSelectionValueLabel)
        Me.MainPanel.Controls.Add(Me.Label8)
        Me.MainPanel.Controls.Add(Me.TotalPendingValueLabel)
        Me.MainPanel.Controls.Add(Me.Label3)
        Me.MainPanel.Controls.Add(Me.Grid)
        Me.MainPanel.Controls.Add(Me.Panel2)
        Me.MainPanel.Location = New System.Drawing.Point(6, 8)
        Me.MainPanel.Name = "Panel3"
        Me.MainPanel.Size = New System.Drawing.Size(983, 625)
        Me.MainPanel.TabIndex = 23
        '
        'TotalSelectionValueLabel
        '
        Me.TotalSelectionValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalSelectionValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalSelectionValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSelectionValueLabel.Location = New System.Drawing.Point(525, 584)
        Me.TotalSelectionValueLabel.Name = "TotalSeleccion"
        Me.TotalSelectionValueLabel.Size = New System.Drawing.Size(120, 21)
        Me.TotalSelectionValueLabel.TabIndex = 77
        Me.TotalSelectionValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalSelectionValueLabel.Value = Nothing
        Me.TotalSelectionValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalSelectionValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalSelectionValueLabel.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(395, 587)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Total Seleccion"
        '
        'TotalPendingValueLabel
        '
        Me.TotalPendingValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPendingValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPendingValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingValueLabel.Location = New System.Drawing.Point(834, 584)
        Me.TotalPendingValueLabel.Name = "TotalPendiente"
        Me.TotalPendingValueLabel.Size = New System.Drawing.Size(120, 21)
        Me.TotalPendingValueLabel.TabIndex = 75
        Me.TotalPendingValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPendingValueLabel.Value = Nothing
        Me.TotalPendingValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPendingValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalPendingValueLabel.VerMoneda = True
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.VistaRemesasBindingSource
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance18
        Tipo_Remesa_Column.Header.VisiblePosition = 0
        Serie_Column.Header.VisiblePosition = 1
        Num_Factura_Column.Header.VisiblePosition = 2
        Linea_Column.Header.VisiblePosition = 3
        Fecha_Column.Header.VisiblePosition = 4
        Importe_Column.Header.VisiblePosition = 5
        Medio_De_Cobro_Column.Header.VisiblePosition = 6
        Desc_MedioCobro_Column.Header.VisiblePosition = 7
        Num_Remesa_Column.Header.VisiblePosition = 8
        Pagado_Column.Header.VisiblePosition = 9
        Codigo_Cliente_Column.Header.VisiblePosition = 10
        Nombre_Fiscal_Column.Header.VisiblePosition = 11
        Inicio_Cta_IBAN_Column.Header.VisiblePosition = 12
        Cuenta_Corriente_Column.Header.VisiblePosition = 13
        Poblacion_Cliente_Column.Header.VisiblePosition = 14
        CP_Cliente_Column.Header.VisiblePosition = 15
        Direccion1_Cliente_Column.Header.VisiblePosition = 16
        Recibo_Column.Header.VisiblePosition = 17
        Fecha_Pago_Column.Header.VisiblePosition = 18
        Fecha_Factura_Column.Header.VisiblePosition = 19
        Seleccion_Column.Header.VisiblePosition = 20
        Recibo_Impreso_Column.Header.VisiblePosition = 21
        VistaRemesas_Grid.Columns.AddRange(New Object() {Tipo_Remesa_Column, Serie_Column, Num_Factura_Column, Linea_Column, Fecha_Column, Importe_Column, Medio_De_Cobro_Column, Desc_MedioCobro_Column, Num_Remesa_Column, Pagado_Column, Codigo_Cliente_Column, Nombre_Fiscal_Column, Inicio_Cta_IBAN_Column, Cuenta_Corriente_Column, Poblacion_Cliente_Column, CP_Cliente_Column, Direccion1_Cliente_Column, Recibo_Column, Fecha_Pago_Column, Fecha_Factura_Column, Seleccion_Column, Recibo_Impreso_Column})
        Me.Grid.DisplayLayout.BandsSerializer.Add(VistaRemesas_Grid)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance2
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance16
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid.Location = New System.Drawing.Point(4, 178)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(973, 389)
        Me.Grid.TabIndex = 66
        '
        'VistaRemesasBindingSource
        '
        Me.VistaRemesasBindingSource.DataMember = "VistaRemesas"
        Me.VistaRemesasBindingSource.DataSource = Me.CollectionsDataSet
        '
        'CollectionsDataSet
        '
        Me.CollectionsDataSet.DataSetName = "DsFacturasGestion"
        Me.CollectionsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CollectionsManagementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(996, 709)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCobrosGestion"
        Me.Text = "COBROS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultPaymentMethodEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EndClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VistaRemesasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CollectionsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents InitialClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DefaultPaymentMethodEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PaymentDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentMethodNameLabel As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents VistaRemesasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CollectionsDataSet As CapaDatos_Gestion.DsFacturasGestion
    Friend WithEvents MarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UnmarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadDuesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CollectSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndClientLabel As System.Windows.Forms.Label
    Friend WithEvents EndClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPendingValueLabel As CapaUtil.TellaNoLabelFormat
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalSelectionValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
