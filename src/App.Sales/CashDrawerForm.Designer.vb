<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CashDrawerForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_FormaPago")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Concepto")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrada_Salida")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Entrada")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Salida")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglose")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Impresiones")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CRC")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Caja_SubLineas_Caja_Lineas1")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Caja_SubLineas_Caja_Lineas1", 0)
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripcionFP")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Documento")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Cliente")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Documento")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaDocumento_Igual_FechaApunte")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EnviadoXfusion")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CRC")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.TotalsPanel = New System.Windows.Forms.Panel()
        Me.TotalCajaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalSalidaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalEntradaLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CajaTotalLabel = New System.Windows.Forms.Label()
        Me.SalidasLabel = New System.Windows.Forms.Label()
        Me.EntradasLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.TerminalNameLabel = New System.Windows.Forms.Label()
        Me.TerminalValueLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TurnoValueLabel = New System.Windows.Forms.Label()
        Me.TurnoLabel = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.ExpanderButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArqueoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashData = New CapaDatos.DsCaja()
        Me.ReprintReceiptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DrawerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReportsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelEntryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EntryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChargeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Caja_Lineas = New CapaUtil.TellaNoGrid()
        Me.TicketsPanel = New System.Windows.Forms.Panel()
        Me.ManagementInvoicesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TicketsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.TotalsPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArqueoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caja_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TicketsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ReprintReceiptButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ChargeButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.EntryButton)
        Me.PanelPie.Controls.Add(Me.DrawerButton)
        Me.PanelPie.Controls.Add(Me.CancelEntryButton)
        Me.PanelPie.Controls.Add(Me.ReportsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 476)
        Me.PanelPie.Size = New System.Drawing.Size(774, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TicketsPanel)
        Me.PanelPpal.Controls.Add(Me.Caja_Lineas)
        Me.PanelPpal.Controls.Add(Me.SidePanel)
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.TotalsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 545)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SidePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Caja_Lineas, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TicketsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TotalsPanel
        '
        Me.TotalsPanel.BackColor = System.Drawing.Color.White
        Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPanel.Controls.Add(Me.TotalCajaLabel)
        Me.TotalsPanel.Controls.Add(Me.TotalSalidaLabel)
        Me.TotalsPanel.Controls.Add(Me.TotalEntradaLabel)
        Me.TotalsPanel.Controls.Add(Me.CajaTotalLabel)
        Me.TotalsPanel.Controls.Add(Me.SalidasLabel)
        Me.TotalsPanel.Controls.Add(Me.EntradasLabel)
        Me.TotalsPanel.Location = New System.Drawing.Point(3, 426)
        Me.TotalsPanel.Name = "Panel1"
        Me.TotalsPanel.Size = New System.Drawing.Size(767, 43)
        Me.TotalsPanel.TabIndex = 30
        '
        'TotalCajaLabel
        '
        Me.TotalCajaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalCajaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCajaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCajaLabel.Location = New System.Drawing.Point(653, 9)
        Me.TotalCajaLabel.Name = "TotalCaja"
        Me.TotalCajaLabel.Size = New System.Drawing.Size(100, 23)
        Me.TotalCajaLabel.TabIndex = 7
        Me.TotalCajaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalCajaLabel.Value = Nothing
        Me.TotalCajaLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalCajaLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalSalidaLabel
        '
        Me.TotalSalidaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalSalidaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalSalidaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSalidaLabel.Location = New System.Drawing.Point(394, 9)
        Me.TotalSalidaLabel.Name = "TotalSalida"
        Me.TotalSalidaLabel.Size = New System.Drawing.Size(100, 23)
        Me.TotalSalidaLabel.TabIndex = 6
        Me.TotalSalidaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalSalidaLabel.Value = Nothing
        Me.TotalSalidaLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalSalidaLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalEntradaLabel
        '
        Me.TotalEntradaLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalEntradaLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalEntradaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalEntradaLabel.Location = New System.Drawing.Point(136, 9)
        Me.TotalEntradaLabel.Name = "TotalEntrada"
        Me.TotalEntradaLabel.Size = New System.Drawing.Size(100, 23)
        Me.TotalEntradaLabel.TabIndex = 5
        Me.TotalEntradaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalEntradaLabel.Value = Nothing
        Me.TotalEntradaLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalEntradaLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'CajaTotalLabel
        '
        Me.CajaTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CajaTotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CajaTotalLabel.Location = New System.Drawing.Point(527, 9)
        Me.CajaTotalLabel.Name = "LblCaja"
        Me.CajaTotalLabel.Size = New System.Drawing.Size(120, 23)
        Me.CajaTotalLabel.TabIndex = 4
        Me.CajaTotalLabel.Text = "TOTAL CAJA"
        Me.CajaTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalidasLabel
        '
        Me.SalidasLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalidasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalidasLabel.Location = New System.Drawing.Point(268, 9)
        Me.SalidasLabel.Name = "LblSalidas"
        Me.SalidasLabel.Size = New System.Drawing.Size(120, 23)
        Me.SalidasLabel.TabIndex = 2
        Me.SalidasLabel.Text = "TOTAL SALIDAS"
        Me.SalidasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EntradasLabel
        '
        Me.EntradasLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntradasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntradasLabel.Location = New System.Drawing.Point(10, 9)
        Me.EntradasLabel.Name = "LblEntradas"
        Me.EntradasLabel.Size = New System.Drawing.Size(120, 23)
        Me.EntradasLabel.TabIndex = 0
        Me.EntradasLabel.Text = "TOTAL ENTRADAS"
        Me.EntradasLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.TerminalNameLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalValueLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalLabel)
        Me.HeaderPanel.Controls.Add(Me.TurnoValueLabel)
        Me.HeaderPanel.Controls.Add(Me.TurnoLabel)
        Me.HeaderPanel.Controls.Add(Me.Fecha)
        Me.HeaderPanel.Controls.Add(Me.DateCaptionLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(5, 6)
        Me.HeaderPanel.Name = "Panel3"
        Me.HeaderPanel.Size = New System.Drawing.Size(765, 43)
        Me.HeaderPanel.TabIndex = 31
        '
        'TerminalNameLabel
        '
        Me.TerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNameLabel.Location = New System.Drawing.Point(475, 9)
        Me.TerminalNameLabel.Name = "NomTerminal"
        Me.TerminalNameLabel.Size = New System.Drawing.Size(279, 23)
        Me.TerminalNameLabel.TabIndex = 6
        Me.TerminalNameLabel.Text = "12345"
        Me.TerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalValueLabel
        '
        Me.TerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValueLabel.Location = New System.Drawing.Point(415, 9)
        Me.TerminalValueLabel.Name = "Terminal"
        Me.TerminalValueLabel.Size = New System.Drawing.Size(54, 23)
        Me.TerminalValueLabel.TabIndex = 5
        Me.TerminalValueLabel.Text = "12345"
        Me.TerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(335, 9)
        Me.TerminalLabel.Name = "LblTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(74, 23)
        Me.TerminalLabel.TabIndex = 4
        Me.TerminalLabel.Text = "TERMINAL"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TurnoValueLabel
        '
        Me.TurnoValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TurnoValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TurnoValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnoValueLabel.Location = New System.Drawing.Point(266, 9)
        Me.TurnoValueLabel.Name = "Turno"
        Me.TurnoValueLabel.Size = New System.Drawing.Size(33, 23)
        Me.TurnoValueLabel.TabIndex = 3
        Me.TurnoValueLabel.Text = "5"
        Me.TurnoValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TurnoLabel
        '
        Me.TurnoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TurnoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnoLabel.Location = New System.Drawing.Point(193, 9)
        Me.TurnoLabel.Name = "LblTurno"
        Me.TurnoLabel.Size = New System.Drawing.Size(67, 23)
        Me.TurnoLabel.TabIndex = 2
        Me.TurnoLabel.Text = "TURNO"
        Me.TurnoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(83, 9)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(84, 23)
        Me.Fecha.TabIndex = 1
        Me.Fecha.Text = "99/99/9999"
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = "99/99/9999"
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(10, 9)
        Me.DateCaptionLabel.Name = "LblFecha"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(67, 23)
        Me.DateCaptionLabel.TabIndex = 0
        Me.DateCaptionLabel.Text = "FECHA"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.White
        Me.SidePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SidePanel.Controls.Add(Me.ExpanderButton)
        Me.SidePanel.Controls.Add(Me.ScrollDownButton)
        Me.SidePanel.Controls.Add(Me.ScrollUpButton)
        Me.SidePanel.Location = New System.Drawing.Point(714, 56)
        Me.SidePanel.Name = "Panel4"
        Me.SidePanel.Size = New System.Drawing.Size(56, 365)
        Me.SidePanel.TabIndex = 33
        '
        'ExpanderButton
        '
        Me.ExpanderButton.Appearance = Appearance4
        Me.ExpanderButton.BackColor = System.Drawing.Color.Transparent
        Me.ExpanderButton.ConHover = True
        Me.ExpanderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExpanderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ExpanderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpanderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExpanderButton.Image = Nothing
        Me.ExpanderButton.Location = New System.Drawing.Point(4, 157)
        Me.ExpanderButton.Name = "Expandor"
        Me.ExpanderButton.PressedAppearance = Appearance4
        Me.ExpanderButton.Size = New System.Drawing.Size(45, 40)
        Me.ExpanderButton.TabIndex = 48
        Me.ExpanderButton.Text = ". . ."
        Me.ExpanderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExpanderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Appearance = Appearance7
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(4, 319)
        Me.ScrollDownButton.Name = "Button2"
        Me.ScrollDownButton.PressedAppearance = Appearance7
        Me.ScrollDownButton.Size = New System.Drawing.Size(45, 40)
        Me.ScrollDownButton.TabIndex = 47
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Appearance = Appearance8
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(4, 4)
        Me.ScrollUpButton.Name = "Button1"
        Me.ScrollUpButton.PressedAppearance = Appearance8
        Me.ScrollUpButton.Size = New System.Drawing.Size(45, 40)
        Me.ScrollUpButton.TabIndex = 46
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Caja_Lineas_Caja_Arqueo"
        Me.LinesBindingSource.DataSource = Me.ArqueoBindingSource
        '
        'ArqueoBindingSource
        '
        Me.ArqueoBindingSource.DataMember = "Caja_Arqueo"
        Me.ArqueoBindingSource.DataSource = Me.CashData
        '
        'CashData
        '
        Me.CashData.DataSetName = "DsCaja"
        Me.CashData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReprintReceiptButton
        '
        Me.ReprintReceiptButton.Appearance = Appearance9
        Me.ReprintReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.ReprintReceiptButton.ConHover = True
        Me.ReprintReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReprintReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReprintReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReprintReceiptButton.Image = Nothing
        Me.ReprintReceiptButton.Location = New System.Drawing.Point(575, 10)
        Me.ReprintReceiptButton.Name = "ReimprimirJustificante"
        Me.ReprintReceiptButton.PressedAppearance = Appearance9
        Me.ReprintReceiptButton.Size = New System.Drawing.Size(87, 46)
        Me.ReprintReceiptButton.TabIndex = 7
        Me.ReprintReceiptButton.Text = "Reimp. Justificante"
        Me.ReprintReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReprintReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance10
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(668, 10)
        Me.ExitButton.Name = "Funcion1"
        Me.ExitButton.PressedAppearance = Appearance10
        Me.ExitButton.Size = New System.Drawing.Size(87, 46)
        Me.ExitButton.TabIndex = 6
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance14
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(17, 10)
        Me.HelpButton.Name = "Funcion2"
        Me.HelpButton.PressedAppearance = Appearance14
        Me.HelpButton.Size = New System.Drawing.Size(87, 46)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'DrawerButton
        '
        Me.DrawerButton.Appearance = Appearance15
        Me.DrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.DrawerButton.ConHover = True
        Me.DrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.DrawerButton.Image = Nothing
        Me.DrawerButton.Location = New System.Drawing.Point(482, 10)
        Me.DrawerButton.Name = "Funcion3"
        Me.DrawerButton.PressedAppearance = Appearance15
        Me.DrawerButton.Size = New System.Drawing.Size(87, 46)
        Me.DrawerButton.TabIndex = 4
        Me.DrawerButton.Text = "Cajón"
        Me.DrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReportsButton
        '
        Me.ReportsButton.Appearance = Appearance16
        Me.ReportsButton.BackColor = System.Drawing.Color.Transparent
        Me.ReportsButton.ConHover = True
        Me.ReportsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReportsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ReportsButton.Image = Nothing
        Me.ReportsButton.Location = New System.Drawing.Point(389, 10)
        Me.ReportsButton.Name = "Funcion4"
        Me.ReportsButton.PressedAppearance = Appearance16
        Me.ReportsButton.Size = New System.Drawing.Size(87, 46)
        Me.ReportsButton.TabIndex = 3
        Me.ReportsButton.Text = "Informes"
        Me.ReportsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReportsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelEntryButton
        '
        Me.CancelEntryButton.Appearance = Appearance17
        Me.CancelEntryButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelEntryButton.ConHover = True
        Me.CancelEntryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelEntryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelEntryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelEntryButton.Image = Nothing
        Me.CancelEntryButton.Location = New System.Drawing.Point(296, 10)
        Me.CancelEntryButton.Name = "Funcion5"
        Me.CancelEntryButton.PressedAppearance = Appearance17
        Me.CancelEntryButton.Size = New System.Drawing.Size(87, 46)
        Me.CancelEntryButton.TabIndex = 2
        Me.CancelEntryButton.Text = "Anular Apunte"
        Me.CancelEntryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelEntryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EntryButton
        '
        Me.EntryButton.Appearance = Appearance18
        Me.EntryButton.BackColor = System.Drawing.Color.Transparent
        Me.EntryButton.ConHover = True
        Me.EntryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EntryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.EntryButton.Image = Nothing
        Me.EntryButton.Location = New System.Drawing.Point(203, 10)
        Me.EntryButton.Name = "Funcion6"
        Me.EntryButton.PressedAppearance = Appearance18
        Me.EntryButton.Size = New System.Drawing.Size(87, 46)
        Me.EntryButton.TabIndex = 1
        Me.EntryButton.Text = "Entrada Apuntes"
        Me.EntryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EntryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ChargeButton
        '
        Me.ChargeButton.Appearance = Appearance19
        Me.ChargeButton.BackColor = System.Drawing.Color.Transparent
        Me.ChargeButton.ConHover = True
        Me.ChargeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChargeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ChargeButton.Image = Nothing
        Me.ChargeButton.Location = New System.Drawing.Point(110, 10)
        Me.ChargeButton.Name = "Funcion7"
        Me.ChargeButton.PressedAppearance = Appearance19
        Me.ChargeButton.Size = New System.Drawing.Size(87, 46)
        Me.ChargeButton.TabIndex = 0
        Me.ChargeButton.Text = "Cobrar Documentos"
        Me.ChargeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChargeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Caja_Lineas
        '
        Me.Caja_Lineas.ArribaAbajo = False
        Me.Caja_Lineas.AsignarLayoutEdicion = False
        Me.Caja_Lineas.AsignarLayoutLectura = False
        Me.Caja_Lineas.BloquearEdicion = False
        Me.Caja_Lineas.DataSource = Me.LinesBindingSource
        UltraGridColumn34.Header.VisiblePosition = 0
        UltraGridColumn37.Header.VisiblePosition = 1
        UltraGridColumn42.Header.VisiblePosition = 2
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn1.Header.VisiblePosition = 4
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn2.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn107.Header.VisiblePosition = 8
        UltraGridColumn108.Header.VisiblePosition = 9
        UltraGridColumn109.Header.VisiblePosition = 10
        UltraGridColumn110.Header.VisiblePosition = 11
        UltraGridColumn111.Header.VisiblePosition = 12
        UltraGridColumn112.Header.VisiblePosition = 13
        UltraGridColumn113.Header.VisiblePosition = 15
        UltraGridColumn105.Header.VisiblePosition = 14
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn37, UltraGridColumn42, UltraGridColumn6, UltraGridColumn1, UltraGridColumn7, UltraGridColumn2, UltraGridColumn8, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn105})
        UltraGridColumn55.Header.VisiblePosition = 0
        UltraGridColumn57.Header.VisiblePosition = 1
        UltraGridColumn58.Header.VisiblePosition = 2
        UltraGridColumn59.Header.VisiblePosition = 3
        UltraGridColumn60.Header.VisiblePosition = 4
        UltraGridColumn61.Header.VisiblePosition = 5
        UltraGridColumn62.Header.VisiblePosition = 6
        UltraGridColumn63.Header.VisiblePosition = 7
        UltraGridColumn56.Header.VisiblePosition = 8
        UltraGridColumn65.Header.VisiblePosition = 9
        UltraGridColumn64.Header.VisiblePosition = 10
        UltraGridColumn66.Header.VisiblePosition = 11
        UltraGridColumn67.Header.VisiblePosition = 12
        UltraGridColumn68.Header.VisiblePosition = 13
        UltraGridColumn69.Header.VisiblePosition = 14
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn55, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn56, UltraGridColumn65, UltraGridColumn64, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69})
        Me.Caja_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Caja_Lineas.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.Caja_Lineas.DisplayLayout.MaxColScrollRegions = 1
        Me.Caja_Lineas.DisplayLayout.MaxRowScrollRegions = 1
        Me.Caja_Lineas.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Caja_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Caja_Lineas.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Caja_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caja_Lineas.Location = New System.Drawing.Point(5, 56)
        Me.Caja_Lineas.Name = "Caja_Lineas"
        Me.Caja_Lineas.Size = New System.Drawing.Size(703, 365)
        Me.Caja_Lineas.TabIndex = 33
        '
        'TicketsPanel
        '
        Me.TicketsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TicketsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TicketsPanel.Controls.Add(Me.ManagementInvoicesButton)
        Me.TicketsPanel.Controls.Add(Me.TicketsButton)
        Me.TicketsPanel.Location = New System.Drawing.Point(188, 201)
        Me.TicketsPanel.Name = "Panel2"
        Me.TicketsPanel.Size = New System.Drawing.Size(381, 64)
        Me.TicketsPanel.TabIndex = 35
        Me.TicketsPanel.Visible = False
        '
        'ManagementInvoicesButton
        '
        Me.ManagementInvoicesButton.Appearance = Appearance31
        Me.ManagementInvoicesButton.BackColor = System.Drawing.Color.Transparent
        Me.ManagementInvoicesButton.ConHover = True
        Me.ManagementInvoicesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ManagementInvoicesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementInvoicesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ManagementInvoicesButton.Image = Nothing
        Me.ManagementInvoicesButton.Location = New System.Drawing.Point(199, 8)
        Me.ManagementInvoicesButton.Name = "BtnFraGestion"
        Me.ManagementInvoicesButton.PressedAppearance = Appearance31
        Me.ManagementInvoicesButton.Size = New System.Drawing.Size(171, 46)
        Me.ManagementInvoicesButton.TabIndex = 6
        Me.ManagementInvoicesButton.Text = "FACTURAS GESTIÓN"
        Me.ManagementInvoicesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ManagementInvoicesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TicketsButton
        '
        Me.TicketsButton.Appearance = Appearance32
        Me.TicketsButton.BackColor = System.Drawing.Color.Transparent
        Me.TicketsButton.ConHover = True
        Me.TicketsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TicketsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.TicketsButton.Image = Nothing
        Me.TicketsButton.Location = New System.Drawing.Point(8, 8)
        Me.TicketsButton.Name = "BtnTickets"
        Me.TicketsButton.PressedAppearance = Appearance32
        Me.TicketsButton.Size = New System.Drawing.Size(171, 46)
        Me.TicketsButton.TabIndex = 5
        Me.TicketsButton.Text = "TICKETS"
        Me.TicketsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 545)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvCaja"
        Me.ShowInTaskbar = False
        Me.Text = "CONTROL DE CAJA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.TotalsPanel.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArqueoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caja_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TicketsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TotalsPanel As Panel
    Friend WithEvents EntradasLabel As Label
    Friend WithEvents CajaTotalLabel As Label
    Friend WithEvents SalidasLabel As Label
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents TerminalValueLabel As Label
    Friend WithEvents TerminalLabel As Label
    Friend WithEvents TurnoValueLabel As Label
    Friend WithEvents TurnoLabel As Label
    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaptionLabel As Label
    Friend WithEvents TerminalNameLabel As Label
    Friend WithEvents SidePanel As Panel
    Friend WithEvents CashData As CapaDatos.DsCaja
    Friend WithEvents ArqueoBindingSource As BindingSource
    Friend WithEvents LinesBindingSource As BindingSource
    Friend WithEvents TotalCajaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalSalidaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalEntradaLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReportsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelEntryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EntryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChargeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExpanderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReprintReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TicketsPanel As Panel
    Friend WithEvents ManagementInvoicesButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TicketsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Caja_Lineas As CapaUtil.TellaNoGrid
End Class
