<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PaymentGatewayHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Visa_Historico", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Movimiento", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoOperacion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comercio")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaTpv")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Autorizacion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operacion")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarjeta")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PedirFirma")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModoAutorizacion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARC")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModoEntrada")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModoVerificacion")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HCP")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicacion")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EtiquetaAplicacion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Devuelta")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoPasarela")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoTpvpc")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReferenciaDOC")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Centro")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSerieTerminal")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomBanco")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NumSecuencia")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sesion")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AID")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Contactless")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RTSId")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DCC")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Localidad")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OperacionAlfa", 0)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DevueltaAlfa", 1)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoPasarelaAlfa", 2)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TotalsPanel = New System.Windows.Forms.Panel()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SalesValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ReturnsValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.ReturnsCaptionLabel = New System.Windows.Forms.Label()
        Me.SalesCaptionLabel = New System.Windows.Forms.Label()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransactionGrid = New CapaUtil.TellaNoGrid()
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoryDataSet = New CapaDatos.DsVisaHistorico()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.EndDateCaptionLabel = New System.Windows.Forms.Label()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateCaptionLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.TotalsPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.TransactionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 498)
        Me.PanelPie.Size = New System.Drawing.Size(915, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.TotalsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(915, 567)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TotalsPanel
        '
        Me.TotalsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPanel.Controls.Add(Me.TotalValueLabel)
        Me.TotalsPanel.Controls.Add(Me.SalesValueLabel)
        Me.TotalsPanel.Controls.Add(Me.ReturnsValueLabel)
        Me.TotalsPanel.Controls.Add(Me.TotalCaptionLabel)
        Me.TotalsPanel.Controls.Add(Me.ReturnsCaptionLabel)
        Me.TotalsPanel.Controls.Add(Me.SalesCaptionLabel)
        Me.TotalsPanel.Location = New System.Drawing.Point(8, 434)
        Me.TotalsPanel.Name = "Panel1"
        Me.TotalsPanel.Size = New System.Drawing.Size(900, 55)
        Me.TotalsPanel.TabIndex = 66
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValueLabel.Location = New System.Drawing.Point(724, 15)
        Me.TotalValueLabel.Name = "LblTotal"
        Me.TotalValueLabel.Size = New System.Drawing.Size(86, 23)
        Me.TotalValueLabel.TabIndex = 13
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueLabel.Value = Nothing
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalValueLabel.VerMoneda = True
        '
        'SalesValueLabel
        '
        Me.SalesValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SalesValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesValueLabel.Location = New System.Drawing.Point(153, 15)
        Me.SalesValueLabel.Name = "LblVentas"
        Me.SalesValueLabel.Size = New System.Drawing.Size(86, 23)
        Me.SalesValueLabel.TabIndex = 12
        Me.SalesValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesValueLabel.Value = Nothing
        Me.SalesValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SalesValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.SalesValueLabel.VerMoneda = True
        '
        'ReturnsValueLabel
        '
        Me.ReturnsValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReturnsValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReturnsValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnsValueLabel.Location = New System.Drawing.Point(438, 15)
        Me.ReturnsValueLabel.Name = "LblDevoluciones"
        Me.ReturnsValueLabel.Size = New System.Drawing.Size(86, 23)
        Me.ReturnsValueLabel.TabIndex = 11
        Me.ReturnsValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ReturnsValueLabel.Value = Nothing
        Me.ReturnsValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ReturnsValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.ReturnsValueLabel.VerMoneda = True
        '
        'TotalCaptionLabel
        '
        Me.TotalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(598, 15)
        Me.TotalCaptionLabel.Name = "Lbl3"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.TotalCaptionLabel.TabIndex = 10
        Me.TotalCaptionLabel.Text = "TOTAL"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReturnsCaptionLabel
        '
        Me.ReturnsCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReturnsCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnsCaptionLabel.Location = New System.Drawing.Point(312, 15)
        Me.ReturnsCaptionLabel.Name = "Lbl2"
        Me.ReturnsCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.ReturnsCaptionLabel.TabIndex = 9
        Me.ReturnsCaptionLabel.Text = "DEVOLUCIONES"
        Me.ReturnsCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalesCaptionLabel
        '
        Me.SalesCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesCaptionLabel.Location = New System.Drawing.Point(27, 15)
        Me.SalesCaptionLabel.Name = "Lbl1"
        Me.SalesCaptionLabel.Size = New System.Drawing.Size(120, 23)
        Me.SalesCaptionLabel.TabIndex = 8
        Me.SalesCaptionLabel.Text = "VENTAS"
        Me.SalesCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance1
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(709, 13)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance1
        Me.PrintButton.Size = New System.Drawing.Size(162, 41)
        Me.PrintButton.TabIndex = 66
        Me.PrintButton.Text = "Imprimir Recibo"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(42, 13)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(162, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Controls.Add(Me.TransactionGrid)
        Me.GridPanel.Location = New System.Drawing.Point(8, 75)
        Me.GridPanel.Name = "Panel3"
        Me.GridPanel.Size = New System.Drawing.Size(900, 350)
        Me.GridPanel.TabIndex = 68
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance3
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Fin
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(829, 285)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance3
        Me.EndButton.Size = New System.Drawing.Size(46, 46)
        Me.EndButton.TabIndex = 64
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Fin
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance4
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(829, 233)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance4
        Me.DownButton.Size = New System.Drawing.Size(46, 46)
        Me.DownButton.TabIndex = 63
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance5
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(829, 14)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance5
        Me.HomeButton.Size = New System.Drawing.Size(46, 46)
        Me.HomeButton.TabIndex = 61
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance6
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(829, 66)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance6
        Me.UpButton.Size = New System.Drawing.Size(46, 46)
        Me.UpButton.TabIndex = 62
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'TransactionGrid
        '
        Me.TransactionGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransactionGrid.ArribaAbajo = False
        Me.TransactionGrid.AsignarLayoutEdicion = False
        Me.TransactionGrid.AsignarLayoutLectura = True
        Me.TransactionGrid.BloquearEdicion = False
        Me.TransactionGrid.DataSource = Me.HistoryBindingSource
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn6.CellAppearance = Appearance7
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn6.Header.Appearance = Appearance8
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        UltraGridColumn6.Width = 175
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn8.Header.Appearance = Appearance9
        UltraGridColumn8.Header.Caption = "Núm. Operación"
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Width = 160
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn9.CellAppearance = Appearance10
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn9.Header.Appearance = Appearance11
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 90
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Header.VisiblePosition = 15
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.VisiblePosition = 16
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 17
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 18
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.FontData.BoldAsString = "True"
        UltraGridColumn19.Header.Appearance = Appearance12
        UltraGridColumn19.Header.VisiblePosition = 20
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.Width = 370
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn20.CellAppearance = Appearance13
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn20.Header.Appearance = Appearance14
        UltraGridColumn20.Header.Caption = "Emp."
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn20.Width = 60
        UltraGridColumn21.Header.VisiblePosition = 22
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 29
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 23
        UltraGridColumn24.Header.VisiblePosition = 24
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 25
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 26
        UltraGridColumn27.Header.VisiblePosition = 27
        UltraGridColumn28.Header.VisiblePosition = 30
        UltraGridColumn29.Header.VisiblePosition = 31
        UltraGridColumn30.Header.VisiblePosition = 32
        UltraGridColumn31.Header.VisiblePosition = 34
        UltraGridColumn32.Header.VisiblePosition = 33
        UltraGridColumn33.Header.VisiblePosition = 35
        UltraGridColumn34.Header.VisiblePosition = 36
        UltraGridColumn35.Header.VisiblePosition = 37
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn36.Header.Appearance = Appearance15
        UltraGridColumn36.Header.Caption = "Transacción"
        UltraGridColumn36.Header.VisiblePosition = 7
        UltraGridColumn36.Width = 130
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn37.CellAppearance = Appearance16
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn37.Header.Appearance = Appearance17
        UltraGridColumn37.Header.Caption = "Dev."
        UltraGridColumn37.Header.VisiblePosition = 28
        UltraGridColumn37.Width = 65
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn38.CellAppearance = Appearance18
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn38.Header.Appearance = Appearance19
        UltraGridColumn38.Header.Caption = "Pasarela"
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn38.Width = 100
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38})
        Me.TransactionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TransactionGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance20.BackColor = System.Drawing.Color.Lavender
        Appearance20.BackColor2 = System.Drawing.Color.SlateGray
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.ForeColor = System.Drawing.Color.Black
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TransactionGrid.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.TransactionGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TransactionGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.Lavender
        Appearance22.ForeColor = System.Drawing.Color.Black
        Me.TransactionGrid.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.Lavender
        Me.TransactionGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance23
        Me.TransactionGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance24.BackColor = System.Drawing.Color.SlateGray
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Appearance24.ForeColor = System.Drawing.Color.White
        Me.TransactionGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance24
        Me.TransactionGrid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransactionGrid.Location = New System.Drawing.Point(27, 14)
        Me.TransactionGrid.Name = "Grid"
        Me.TransactionGrid.Size = New System.Drawing.Size(783, 317)
        Me.TransactionGrid.TabIndex = 0
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "Visa_Historico"
        Me.HistoryBindingSource.DataSource = Me.HistoryDataSet
        '
        'HistoryDataSet
        '
        Me.HistoryDataSet.DataSetName = "DsVisaHistorico"
        Me.HistoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.LoadButton)
        Me.FilterPanel.Controls.Add(Me.TerminalLabel)
        Me.FilterPanel.Controls.Add(Me.EndDateButton)
        Me.FilterPanel.Controls.Add(Me.EndDateLabel)
        Me.FilterPanel.Controls.Add(Me.EndDateCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.StartDateButton)
        Me.FilterPanel.Controls.Add(Me.StartDateLabel)
        Me.FilterPanel.Controls.Add(Me.StartDateCaptionLabel)
        Me.FilterPanel.Location = New System.Drawing.Point(8, 8)
        Me.FilterPanel.Name = "Panel4"
        Me.FilterPanel.Size = New System.Drawing.Size(900, 58)
        Me.FilterPanel.TabIndex = 69
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(768, 17)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.Size = New System.Drawing.Size(105, 23)
        Me.LoadButton.TabIndex = 175
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(25, 17)
        Me.TerminalLabel.Name = "LblTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(236, 23)
        Me.TerminalLabel.TabIndex = 142
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(692, 17)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 140
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(607, 17)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.EndDateLabel.TabIndex = 139
        Me.EndDateLabel.Text = "09/03/2010"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = New Date(2010, 3, 9, 0, 0, 0, 0)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'EndDateCaptionLabel
        '
        Me.EndDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateCaptionLabel.Location = New System.Drawing.Point(531, 17)
        Me.EndDateCaptionLabel.Name = "Label2"
        Me.EndDateCaptionLabel.Size = New System.Drawing.Size(75, 23)
        Me.EndDateCaptionLabel.TabIndex = 138
        Me.EndDateCaptionLabel.Text = "Fecha Final"
        Me.EndDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(459, 17)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 137
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(376, 17)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 136
        Me.StartDateLabel.Text = "09/03/2010"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = New Date(2010, 3, 9, 0, 0, 0, 0)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateCaptionLabel
        '
        Me.StartDateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaptionLabel.Location = New System.Drawing.Point(291, 17)
        Me.StartDateCaptionLabel.Name = "Label14"
        Me.StartDateCaptionLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartDateCaptionLabel.TabIndex = 135
        Me.StartDateCaptionLabel.Text = "Fecha Inicial"
        Me.StartDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentGatewayHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 567)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvHistoricoPasarelaPago"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA DE TRANSACCIONES POR PASARELA DE PAGO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.TotalsPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.TransactionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TotalsPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SalesValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReturnsValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReturnsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SalesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransactionGrid As CapaUtil.TellaNoGrid
    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoryDataSet As CapaDatos.DsVisaHistorico
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick

End Class
