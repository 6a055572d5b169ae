<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryOrdersForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Apariencia1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SD_Comandas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Comanda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Repartidor")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Repartidor")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente_SD")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Zona")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Zona")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Apertura")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Entrega")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Puerta_Entrega")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo_Cliente")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil_Cliente")
        Dim Apariencia13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Apariencia21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.QueryDocButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CollectionsButton = New CapaUtil.TellaNoBotonSinFoco
        Me.InvoiceButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DriverButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OpenOrderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.NewOrderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.LeftButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HorizontalHomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.RightButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HorizontalEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OrdersGrid = New CapaUtil.TellaNoGrid
        Me.CommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsDataSet = New CapaDatos.DsComandas
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.VerticalEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.VerticalHomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.QueryDocButton)
        Me.PanelPie.Controls.Add(Me.CollectionsButton)
        Me.PanelPie.Controls.Add(Me.NewOrderButton)
        Me.PanelPie.Controls.Add(Me.InvoiceButton)
        Me.PanelPie.Controls.Add(Me.OpenOrderButton)
        Me.PanelPie.Controls.Add(Me.DriverButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 494)
        Me.PanelPie.Size = New System.Drawing.Size(898, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(898, 563)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'QueryDocButton
        '
        Me.QueryDocButton.Appearance = Apariencia1
        Me.QueryDocButton.BackColor = System.Drawing.Color.Transparent
        Me.QueryDocButton.ConHover = True
        Me.QueryDocButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.QueryDocButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QueryDocButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.QueryDocButton.Image = Nothing
        Me.QueryDocButton.Location = New System.Drawing.Point(515, 16)
        Me.QueryDocButton.Name = "ConsultaDoc"
        Me.QueryDocButton.PressedAppearance = Apariencia1
        Me.QueryDocButton.Size = New System.Drawing.Size(122, 40)
        Me.QueryDocButton.TabIndex = 57
        Me.QueryDocButton.Text = "Consulta Docum."
        Me.QueryDocButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QueryDocButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'CollectionsButton
        '
        Me.CollectionsButton.Appearance = Apariencia2
        Me.CollectionsButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectionsButton.ConHover = True
        Me.CollectionsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectionsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectionsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CollectionsButton.Image = Nothing
        Me.CollectionsButton.Location = New System.Drawing.Point(643, 16)
        Me.CollectionsButton.Name = "BtnCobros"
        Me.CollectionsButton.PressedAppearance = Apariencia2
        Me.CollectionsButton.Size = New System.Drawing.Size(122, 40)
        Me.CollectionsButton.TabIndex = 56
        Me.CollectionsButton.Text = "Cobros"
        Me.CollectionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectionsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'InvoiceButton
        '
        Me.InvoiceButton.Appearance = Apariencia3
        Me.InvoiceButton.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceButton.ConHover = True
        Me.InvoiceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InvoiceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InvoiceButton.Image = Nothing
        Me.InvoiceButton.Location = New System.Drawing.Point(387, 16)
        Me.InvoiceButton.Name = "BtnFacturar"
        Me.InvoiceButton.PressedAppearance = Apariencia3
        Me.InvoiceButton.Size = New System.Drawing.Size(122, 40)
        Me.InvoiceButton.TabIndex = 55
        Me.InvoiceButton.Text = "Facturar Selección"
        Me.InvoiceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InvoiceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'DriverButton
        '
        Me.DriverButton.Appearance = Apariencia4
        Me.DriverButton.BackColor = System.Drawing.Color.Transparent
        Me.DriverButton.ConHover = True
        Me.DriverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DriverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DriverButton.Image = Nothing
        Me.DriverButton.Location = New System.Drawing.Point(259, 16)
        Me.DriverButton.Name = "BtnRepartidor"
        Me.DriverButton.PressedAppearance = Apariencia4
        Me.DriverButton.Size = New System.Drawing.Size(122, 40)
        Me.DriverButton.TabIndex = 54
        Me.DriverButton.Text = "Asignar Repartidor"
        Me.DriverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DriverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Apariencia5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Atras
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(771, 16)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Apariencia5
        Me.ExitButton.Size = New System.Drawing.Size(122, 40)
        Me.ExitButton.TabIndex = 53
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'OpenOrderButton
        '
        Me.OpenOrderButton.Appearance = Apariencia6
        Me.OpenOrderButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenOrderButton.ConHover = True
        Me.OpenOrderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OpenOrderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenOrderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OpenOrderButton.Image = Nothing
        Me.OpenOrderButton.Location = New System.Drawing.Point(131, 16)
        Me.OpenOrderButton.Name = "BtnAceptar"
        Me.OpenOrderButton.PressedAppearance = Apariencia6
        Me.OpenOrderButton.Size = New System.Drawing.Size(122, 40)
        Me.OpenOrderButton.TabIndex = 52
        Me.OpenOrderButton.Text = "Abrir Comanda"
        Me.OpenOrderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpenOrderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'NewOrderButton
        '
        Me.NewOrderButton.Appearance = Apariencia7
        Me.NewOrderButton.BackColor = System.Drawing.Color.Transparent
        Me.NewOrderButton.ConHover = True
        Me.NewOrderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NewOrderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewOrderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NewOrderButton.Image = Nothing
        Me.NewOrderButton.Location = New System.Drawing.Point(3, 16)
        Me.NewOrderButton.Name = "BtnNueva"
        Me.NewOrderButton.PressedAppearance = Apariencia7
        Me.NewOrderButton.Size = New System.Drawing.Size(122, 40)
        Me.NewOrderButton.TabIndex = 51
        Me.NewOrderButton.Text = "Nueva Comanda"
        Me.NewOrderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NewOrderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.LeftButton)
        Me.MainPanel.Controls.Add(Me.HorizontalHomeButton)
        Me.MainPanel.Controls.Add(Me.RightButton)
        Me.MainPanel.Controls.Add(Me.HorizontalEndButton)
        Me.MainPanel.Controls.Add(Me.OrdersGrid)
        Me.MainPanel.Controls.Add(Me.DownButton)
        Me.MainPanel.Controls.Add(Me.VerticalEndButton)
        Me.MainPanel.Controls.Add(Me.UpButton)
        Me.MainPanel.Controls.Add(Me.VerticalHomeButton)
        Me.MainPanel.Location = New System.Drawing.Point(12, 7)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(872, 479)
        Me.MainPanel.TabIndex = 39
        '
        'LeftButton
        '
        Me.LeftButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LeftButton.Appearance = Apariencia8
        Me.LeftButton.BackColor = System.Drawing.Color.Transparent
        Me.LeftButton.ConHover = True
        Me.LeftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LeftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.LeftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.LeftButton.Image = Nothing
        Me.LeftButton.Location = New System.Drawing.Point(59, 428)
        Me.LeftButton.Name = "BtnLeft"
        Me.LeftButton.PressedAppearance = Apariencia8
        Me.LeftButton.Size = New System.Drawing.Size(40, 40)
        Me.LeftButton.TabIndex = 71
        Me.LeftButton.Text = Nothing
        Me.LeftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LeftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'HorizontalHomeButton
        '
        Me.HorizontalHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HorizontalHomeButton.Appearance = Apariencia9
        Me.HorizontalHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HorizontalHomeButton.ConHover = True
        Me.HorizontalHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HorizontalHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.HorizontalHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizontalHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.HorizontalHomeButton.Image = Nothing
        Me.HorizontalHomeButton.Location = New System.Drawing.Point(13, 428)
        Me.HorizontalHomeButton.Name = "BtnInicioH"
        Me.HorizontalHomeButton.PressedAppearance = Apariencia9
        Me.HorizontalHomeButton.Size = New System.Drawing.Size(40, 40)
        Me.HorizontalHomeButton.TabIndex = 70
        Me.HorizontalHomeButton.Text = Nothing
        Me.HorizontalHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HorizontalHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'RightButton
        '
        Me.RightButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RightButton.Appearance = Apariencia10
        Me.RightButton.BackColor = System.Drawing.Color.Transparent
        Me.RightButton.ConHover = True
        Me.RightButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RightButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.RightButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.RightButton.Image = Nothing
        Me.RightButton.Location = New System.Drawing.Point(728, 428)
        Me.RightButton.Name = "BtnRight"
        Me.RightButton.PressedAppearance = Apariencia10
        Me.RightButton.Size = New System.Drawing.Size(40, 40)
        Me.RightButton.TabIndex = 69
        Me.RightButton.Text = Nothing
        Me.RightButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RightButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'HorizontalEndButton
        '
        Me.HorizontalEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HorizontalEndButton.Appearance = Apariencia11
        Me.HorizontalEndButton.BackColor = System.Drawing.Color.Transparent
        Me.HorizontalEndButton.ConHover = True
        Me.HorizontalEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HorizontalEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.HorizontalEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorizontalEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.HorizontalEndButton.Image = Nothing
        Me.HorizontalEndButton.Location = New System.Drawing.Point(774, 428)
        Me.HorizontalEndButton.Name = "BtnFinH"
        Me.HorizontalEndButton.PressedAppearance = Apariencia11
        Me.HorizontalEndButton.Size = New System.Drawing.Size(40, 40)
        Me.HorizontalEndButton.TabIndex = 68
        Me.HorizontalEndButton.Text = Nothing
        Me.HorizontalEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HorizontalEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinHorizontal
        '
        'OrdersGrid
        '
        Me.OrdersGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrdersGrid.ArribaAbajo = False
        Me.OrdersGrid.AsignarLayoutEdicion = False
        Me.OrdersGrid.AsignarLayoutLectura = False
        Me.OrdersGrid.BloquearEdicion = False
        Me.OrdersGrid.DataSource = Me.CommandsBindingSource
        Apariencia12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Apariencia12.FontData.BoldAsString = "False"
        Apariencia12.FontData.Name = "Arial"
        Apariencia12.FontData.SizeInPoints = 12.0!
        Apariencia12.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.OrdersGrid.DisplayLayout.Appearance = Apariencia12
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.Header.VisiblePosition = 11
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.OrdersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.OrdersGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.OrdersGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.OrdersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OrdersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Apariencia13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Apariencia13.FontData.BoldAsString = "True"
        Apariencia13.ForeColor = System.Drawing.Color.White
        Me.OrdersGrid.DisplayLayout.Override.ActiveRowAppearance = Apariencia13
        Me.OrdersGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.OrdersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.OrdersGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.OrdersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrdersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Apariencia14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Apariencia14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Apariencia14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Apariencia14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Apariencia14.TextHAlign = Infragistics.Win.HAlign.Left
        Apariencia14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.HeaderAppearance = Apariencia14
        Me.OrdersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Apariencia15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.OrdersGrid.DisplayLayout.Override.RowAlternateAppearance = Apariencia15
        Apariencia16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Apariencia16.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.OrdersGrid.DisplayLayout.Override.RowAppearance = Apariencia16
        Me.OrdersGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Me.OrdersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.OrdersGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Apariencia17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.OrdersGrid.DisplayLayout.Override.SelectedRowAppearance = Apariencia17
        Me.OrdersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrdersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.OrdersGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.OrdersGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.OrdersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.OrdersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OrdersGrid.Location = New System.Drawing.Point(13, 13)
        Me.OrdersGrid.Name = "GridComandas"
        Me.OrdersGrid.Size = New System.Drawing.Size(801, 409)
        Me.OrdersGrid.TabIndex = 67
        '
        'CommandsBindingSource
        '
        Me.CommandsBindingSource.DataMember = "SD_Comandas"
        Me.CommandsBindingSource.DataSource = Me.CommandsDataSet
        '
        'CommandsDataSet
        '
        Me.CommandsDataSet.DataSetName = "DsComandas"
        Me.CommandsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Apariencia18
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(820, 336)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Apariencia18
        Me.DownButton.Size = New System.Drawing.Size(40, 40)
        Me.DownButton.TabIndex = 67
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'VerticalEndButton
        '
        Me.VerticalEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VerticalEndButton.Appearance = Apariencia19
        Me.VerticalEndButton.BackColor = System.Drawing.Color.Transparent
        Me.VerticalEndButton.ConHover = True
        Me.VerticalEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VerticalEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.VerticalEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerticalEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.VerticalEndButton.Image = Nothing
        Me.VerticalEndButton.Location = New System.Drawing.Point(820, 382)
        Me.VerticalEndButton.Name = "BtnFinV"
        Me.VerticalEndButton.PressedAppearance = Apariencia19
        Me.VerticalEndButton.Size = New System.Drawing.Size(40, 40)
        Me.VerticalEndButton.TabIndex = 66
        Me.VerticalEndButton.Text = Nothing
        Me.VerticalEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VerticalEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Apariencia20
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(820, 59)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Apariencia20
        Me.UpButton.Size = New System.Drawing.Size(40, 40)
        Me.UpButton.TabIndex = 64
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'VerticalHomeButton
        '
        Me.VerticalHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VerticalHomeButton.Appearance = Apariencia21
        Me.VerticalHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.VerticalHomeButton.ConHover = True
        Me.VerticalHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VerticalHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.VerticalHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerticalHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.VerticalHomeButton.Image = Nothing
        Me.VerticalHomeButton.Location = New System.Drawing.Point(820, 13)
        Me.VerticalHomeButton.Name = "BtnInicioV"
        Me.VerticalHomeButton.PressedAppearance = Apariencia21
        Me.VerticalHomeButton.Size = New System.Drawing.Size(40, 40)
        Me.VerticalHomeButton.TabIndex = 63
        Me.VerticalHomeButton.Text = Nothing
        Me.VerticalHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VerticalHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'DeliveryOrdersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 563)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvComandasSD"
        Me.ShowInTaskbar = False
        Me.Text = "COMANDAS DE SERVICIO A DOMICILIO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        CType(Me.OrdersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OpenOrderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NewOrderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents VerticalEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VerticalHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OrdersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CommandsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandsDataSet As CapaDatos.DsComandas
    Friend WithEvents InvoiceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DriverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CollectionsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LeftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HorizontalHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RightButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HorizontalEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents QueryDocButton As CapaUtil.TellaNoBotonSinFoco
End Class
