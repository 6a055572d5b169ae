<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CobrosFacturasCompraForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha8 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha9 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha10 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VistaTransferenciasCompras", -1)
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_FRA_Prov")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Proveedor")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_FRA")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Linea")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transferencia")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Medio_De_Pago")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_MedioPago")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Transferencia")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagado")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Pago")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccion")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim AppearanceBase1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceBase2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceBase3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.StartSupplierCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.StartSupplierLabel = New System.Windows.Forms.Label()
        Me.StartSupplierSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartSupplierNameLabel = New System.Windows.Forms.Label()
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
        Me.SelectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaySelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeselectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EndSupplierCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.EndSupplierLabel = New System.Windows.Forms.Label()
        Me.EndSupplierSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndSupplierNameLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadDuesButton = New CapaUtil.TellaNoBotonClick()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.SelectedTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PendingTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TransfersGrid = New CapaUtil.TellaNoGrid()
        Me.DsFacturasC = New CapaDatos_Stocks.DsFacturasC()
        Me.TransfersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.StartSupplierCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultPaymentMethodEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.EndSupplierCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.TransfersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransfersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SelectAllButton)
        Me.PanelPie.Controls.Add(Me.DeselectAllButton)
        Me.PanelPie.Controls.Add(Me.PaySelectionButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 640)
        Me.PanelPie.Size = New System.Drawing.Size(995, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(995, 709)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'StartSupplierCodeEditor
        '
        Me.StartSupplierCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartSupplierCodeEditor.Location = New System.Drawing.Point(179, 18)
        Me.StartSupplierCodeEditor.Name = "CodClienteIni"
        Me.StartSupplierCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.StartSupplierCodeEditor.TabIndex = 0
        Me.StartSupplierCodeEditor.Value = Nothing
        '
        'StartSupplierLabel
        '
        Me.StartSupplierLabel.AutoSize = True
        Me.StartSupplierLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSupplierLabel.Location = New System.Drawing.Point(26, 22)
        Me.StartSupplierLabel.Name = "Fecha_CaducidadLabel"
        Me.StartSupplierLabel.Size = New System.Drawing.Size(144, 15)
        Me.StartSupplierLabel.TabIndex = 23
        Me.StartSupplierLabel.Text = "Código Proveedor Inicial"
        '
        'StartSupplierSearchButton
        '
        Me.StartSupplierSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartSupplierSearchButton.CausesValidation = False
        Me.StartSupplierSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartSupplierSearchButton.Location = New System.Drawing.Point(270, 18)
        Me.StartSupplierSearchButton.Name = "BuscarClienteIni"
        Me.StartSupplierSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.StartSupplierSearchButton.TabIndex = 53
        Me.StartSupplierSearchButton.TabStop = False
        Me.StartSupplierSearchButton.Text = ". . ."
        Me.StartSupplierSearchButton.UseVisualStyleBackColor = True
        '
        'StartSupplierNameLabel
        '
        Me.StartSupplierNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartSupplierNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartSupplierNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.StartSupplierNameLabel.Location = New System.Drawing.Point(319, 18)
        Me.StartSupplierNameLabel.Name = "NomClienteIni"
        Me.StartSupplierNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.StartSupplierNameLabel.TabIndex = 54
        Me.StartSupplierNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance1
        Me.StartDateEditor.DataFilter = FiltroGridFecha8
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
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance2
        Me.EndDateEditor.DataFilter = FiltroGridFecha9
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
        Me.Label4.Text = "Medio de Pago por Defecto"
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
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Fecha Pago"
        '
        'PaymentDateEditor
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.PaymentDateEditor.Appearance = Appearance3
        Me.PaymentDateEditor.DataFilter = FiltroGridFecha10
        Me.PaymentDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentDateEditor.Location = New System.Drawing.Point(637, 24)
        Me.PaymentDateEditor.Name = "FechaCobro"
        Me.PaymentDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.PaymentDateEditor.TabIndex = 4
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(213, 16)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(182, 34)
        Me.HelpButton.TabIndex = 71
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Appearance = Appearance5
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(406, 16)
        Me.SelectAllButton.Name = "MarcarTodo"
        Me.SelectAllButton.PressedAppearance = Appearance5
        Me.SelectAllButton.Size = New System.Drawing.Size(182, 34)
        Me.SelectAllButton.TabIndex = 69
        Me.SelectAllButton.Text = "Marcar Todo"
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
        '
        'PaySelectionButton
        '
        Me.PaySelectionButton.Appearance = Appearance6
        Me.PaySelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.PaySelectionButton.ConHover = True
        Me.PaySelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PaySelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaySelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.PaySelectionButton.Image = Nothing
        Me.PaySelectionButton.Location = New System.Drawing.Point(792, 16)
        Me.PaySelectionButton.Name = "CobrarSeleccion"
        Me.PaySelectionButton.PressedAppearance = Appearance6
        Me.PaySelectionButton.Size = New System.Drawing.Size(182, 34)
        Me.PaySelectionButton.TabIndex = 70
        Me.PaySelectionButton.Text = "Pagar Selección"
        Me.PaySelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PaySelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'DeselectAllButton
        '
        Me.DeselectAllButton.Appearance = Appearance7
        Me.DeselectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeselectAllButton.ConHover = True
        Me.DeselectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeselectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeselectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.DeselectAllButton.Image = Nothing
        Me.DeselectAllButton.Location = New System.Drawing.Point(599, 16)
        Me.DeselectAllButton.Name = "DesmarcarTodo"
        Me.DeselectAllButton.PressedAppearance = Appearance7
        Me.DeselectAllButton.Size = New System.Drawing.Size(182, 34)
        Me.DeselectAllButton.TabIndex = 68
        Me.DeselectAllButton.Text = "Desmarcar Todo"
        Me.DeselectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeselectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Avanzar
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
        Me.Panel2.Controls.Add(Me.EndSupplierCodeEditor)
        Me.Panel2.Controls.Add(Me.EndSupplierLabel)
        Me.Panel2.Controls.Add(Me.EndSupplierSearchButton)
        Me.Panel2.Controls.Add(Me.EndSupplierNameLabel)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.LoadDuesButton)
        Me.Panel2.Controls.Add(Me.StartSupplierCodeEditor)
        Me.Panel2.Controls.Add(Me.StartSupplierLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.StartSupplierSearchButton)
        Me.Panel2.Controls.Add(Me.EndDateEditor)
        Me.Panel2.Controls.Add(Me.StartSupplierNameLabel)
        Me.Panel2.Controls.Add(Me.StartDateLabel)
        Me.Panel2.Controls.Add(Me.StartDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(4, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(969, 165)
        Me.Panel2.TabIndex = 66
        '
        'EndSupplierCodeEditor
        '
        Me.EndSupplierCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndSupplierCodeEditor.Location = New System.Drawing.Point(179, 46)
        Me.EndSupplierCodeEditor.Name = "CodClienteFin"
        Me.EndSupplierCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.EndSupplierCodeEditor.TabIndex = 71
        Me.EndSupplierCodeEditor.Value = Nothing
        '
        'EndSupplierLabel
        '
        Me.EndSupplierLabel.AutoSize = True
        Me.EndSupplierLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSupplierLabel.Location = New System.Drawing.Point(26, 50)
        Me.EndSupplierLabel.Name = "Label6"
        Me.EndSupplierLabel.Size = New System.Drawing.Size(137, 15)
        Me.EndSupplierLabel.TabIndex = 72
        Me.EndSupplierLabel.Text = "Código Proveedor Final"
        '
        'EndSupplierSearchButton
        '
        Me.EndSupplierSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndSupplierSearchButton.CausesValidation = False
        Me.EndSupplierSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndSupplierSearchButton.Location = New System.Drawing.Point(270, 46)
        Me.EndSupplierSearchButton.Name = "BuscarClienteFin"
        Me.EndSupplierSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.EndSupplierSearchButton.TabIndex = 73
        Me.EndSupplierSearchButton.TabStop = False
        Me.EndSupplierSearchButton.Text = ". . ."
        Me.EndSupplierSearchButton.UseVisualStyleBackColor = True
        '
        'EndSupplierNameLabel
        '
        Me.EndSupplierNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndSupplierNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndSupplierNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EndSupplierNameLabel.Location = New System.Drawing.Point(319, 46)
        Me.EndSupplierNameLabel.Name = "NomClienteFin"
        Me.EndSupplierNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.EndSupplierNameLabel.TabIndex = 74
        Me.EndSupplierNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.MainPanel.Controls.Add(Me.SelectedTotalLabel)
        Me.MainPanel.Controls.Add(Me.Label8)
        Me.MainPanel.Controls.Add(Me.PendingTotalLabel)
        Me.MainPanel.Controls.Add(Me.Label3)
        Me.MainPanel.Controls.Add(Me.TransfersGrid)
        Me.MainPanel.Controls.Add(Me.Panel2)
        Me.MainPanel.Location = New System.Drawing.Point(6, 8)
        Me.MainPanel.Name = "Panel3"
        Me.MainPanel.Size = New System.Drawing.Size(983, 627)
        Me.MainPanel.TabIndex = 23
        '
        'SelectedTotalLabel
        '
        Me.SelectedTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SelectedTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedTotalLabel.Location = New System.Drawing.Point(525, 584)
        Me.SelectedTotalLabel.Name = "TotalSeleccion"
        Me.SelectedTotalLabel.Size = New System.Drawing.Size(120, 21)
        Me.SelectedTotalLabel.TabIndex = 77
        Me.SelectedTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SelectedTotalLabel.Value = Nothing
        Me.SelectedTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SelectedTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.SelectedTotalLabel.VerMoneda = True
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
        'PendingTotalLabel
        '
        Me.PendingTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalLabel.Location = New System.Drawing.Point(834, 584)
        Me.PendingTotalLabel.Name = "TotalPendiente"
        Me.PendingTotalLabel.Size = New System.Drawing.Size(120, 21)
        Me.PendingTotalLabel.TabIndex = 75
        Me.PendingTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalLabel.Value = Nothing
        Me.PendingTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PendingTotalLabel.VerMoneda = True
        '
        'TransfersGrid
        '
        Me.TransfersGrid.ArribaAbajo = False
        Me.TransfersGrid.AsignarLayoutEdicion = True
        Me.TransfersGrid.AsignarLayoutLectura = False
        Me.TransfersGrid.BloquearEdicion = False
        Me.TransfersGrid.DataSource = Me.TransfersBindingSource
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TransfersGrid.DisplayLayout.Appearance = Appearance9
        UltraGridColumn68.Header.VisiblePosition = 0
        UltraGridColumn69.Header.VisiblePosition = 1
        UltraGridColumn70.Header.VisiblePosition = 2
        UltraGridColumn71.Header.VisiblePosition = 3
        UltraGridColumn72.Header.VisiblePosition = 4
        UltraGridColumn73.Header.VisiblePosition = 5
        UltraGridColumn74.Header.VisiblePosition = 6
        UltraGridColumn75.Header.VisiblePosition = 7
        UltraGridColumn76.Header.VisiblePosition = 8
        UltraGridColumn77.Header.VisiblePosition = 9
        UltraGridColumn78.Header.VisiblePosition = 10
        UltraGridColumn79.Header.VisiblePosition = 11
        UltraGridColumn80.Header.VisiblePosition = 12
        UltraGridColumn81.Header.VisiblePosition = 13
        UltraGridColumn82.Header.VisiblePosition = 14
        UltraGridColumn84.Header.VisiblePosition = 15
        UltraGridColumn83.Header.VisiblePosition = 16
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn84, UltraGridColumn83})
        Me.TransfersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.TransfersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TransfersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.TransfersGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TransfersGrid.DisplayLayout.Override.FixedRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TransfersGrid.DisplayLayout.Override.HeaderAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TransfersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TransfersGrid.DisplayLayout.Override.RowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TransfersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        AppearanceBase1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = AppearanceBase1
        AppearanceBase2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = AppearanceBase2
        AppearanceBase3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = AppearanceBase3
        Me.TransfersGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.TransfersGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TransfersGrid.Location = New System.Drawing.Point(4, 178)
        Me.TransfersGrid.Name = "Grid"
        Me.TransfersGrid.Size = New System.Drawing.Size(969, 389)
        Me.TransfersGrid.TabIndex = 66
        '
        'DsFacturasC
        '
        Me.DsFacturasC.DataSetName = "DsFacturasC"
        Me.DsFacturasC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TransfersBindingSource
        '
        Me.TransfersBindingSource.DataMember = "VistaTransferenciasCompras"
        Me.TransfersBindingSource.DataSource = Me.DsFacturasC
        '
        'FormCobrosFacturasCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 709)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCobrosFacturasCompra"
        Me.Text = "COBROS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.StartSupplierCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultPaymentMethodEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.EndSupplierCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.TransfersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFacturasC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransfersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StartSupplierCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartSupplierLabel As Label
    Friend WithEvents StartSupplierSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartSupplierNameLabel As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateLabel As Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents DefaultPaymentMethodEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PaymentDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentMethodNameLabel As Label
    Friend WithEvents MainPanel As Panel
    Friend WithEvents TransfersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeselectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadDuesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PaySelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndSupplierCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndSupplierLabel As Label
    Friend WithEvents EndSupplierSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndSupplierNameLabel As Label
    Friend WithEvents PendingTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectedTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As Label
    Friend WithEvents DsFacturasC As CapaDatos_Stocks.DsFacturasC
    Friend WithEvents TransfersBindingSource As BindingSource
End Class
