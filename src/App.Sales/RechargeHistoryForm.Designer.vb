<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RechargeHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RecargasMovil_Historico", -1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Movimiento", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.None, False)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operacion")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReferenciaLocal")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReferenciaLocalCliente")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReferenciaAnul")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono_ATC")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulada")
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
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateCaption = New System.Windows.Forms.Label()
        Me.BalanceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReturnButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TotalsPanel = New System.Windows.Forms.Panel()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.RechargesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.CancellationsLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCaption = New System.Windows.Forms.Label()
        Me.ReturnsCaption = New System.Windows.Forms.Label()
        Me.SalesCaption = New System.Windows.Forms.Label()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.HistoryGrid = New CapaUtil.TellaNoGrid()
        Me.HistoryDataSet = New CapaDatos.DsRecargasMovilHistorico()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SearchPanel.SuspendLayout()
        Me.TotalsPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BalanceButton)
        Me.PanelPie.Controls.Add(Me.StatusButton)
        Me.PanelPie.Controls.Add(Me.ReturnButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 502)
        Me.PanelPie.Size = New System.Drawing.Size(915, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.TotalsPanel)
        Me.PanelPpal.Controls.Add(Me.SearchPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(915, 571)
        Me.PanelPpal.Controls.SetChildIndex(Me.SearchPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TotalsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel4
        '
        Me.SearchPanel.BackColor = System.Drawing.Color.White
        Me.SearchPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchPanel.Controls.Add(Me.LoadButton)
        Me.SearchPanel.Controls.Add(Me.TerminalLabel)
        Me.SearchPanel.Controls.Add(Me.EndDateButton)
        Me.SearchPanel.Controls.Add(Me.EndDateLabel)
        Me.SearchPanel.Controls.Add(Me.Label2)
        Me.SearchPanel.Controls.Add(Me.StartDateButton)
        Me.SearchPanel.Controls.Add(Me.StartDateLabel)
        Me.SearchPanel.Controls.Add(Me.StartDateCaption)
        Me.SearchPanel.Location = New System.Drawing.Point(7, 12)
        Me.SearchPanel.Name = "Panel4"
        Me.SearchPanel.Size = New System.Drawing.Size(900, 58)
        Me.SearchPanel.TabIndex = 70
        '
        'BtnCargar
        '
        Me.LoadButton.Appearance = Appearance3
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(770, 10)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.PressedAppearance = Appearance3
        Me.LoadButton.Size = New System.Drawing.Size(105, 36)
        Me.LoadButton.TabIndex = 175
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'LblTerminal
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(27, 16)
        Me.TerminalLabel.Name = "LblTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(236, 23)
        Me.TerminalLabel.TabIndex = 142
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnFechaFin
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(694, 16)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 140
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'LblFechaFin
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(609, 16)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.EndDateLabel.TabIndex = 139
        Me.EndDateLabel.Text = "09/03/2010"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = CType((New Date(2010, 3, 9, 0, 0, 0, 0)), Object)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(533, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 23)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "Fecha Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnFechaIni
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(461, 16)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 137
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'LblFechaIni
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(378, 16)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 136
        Me.StartDateLabel.Text = "09/03/2010"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = CType((New Date(2010, 3, 9, 0, 0, 0, 0)), Object)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.StartDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label14
        '
        Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaption.Location = New System.Drawing.Point(293, 16)
        Me.StartDateCaption.Name = "Label14"
        Me.StartDateCaption.Size = New System.Drawing.Size(84, 23)
        Me.StartDateCaption.TabIndex = 135
        Me.StartDateCaption.Text = "Fecha Inicial"
        Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSaldo
        '
        Me.BalanceButton.Appearance = Appearance1
        Me.BalanceButton.BackColor = System.Drawing.Color.Transparent
        Me.BalanceButton.ConHover = True
        Me.BalanceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BalanceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BalanceButton.Image = Nothing
        Me.BalanceButton.Location = New System.Drawing.Point(524, 13)
        Me.BalanceButton.Name = "BtnSaldo"
        Me.BalanceButton.PressedAppearance = Appearance1
        Me.BalanceButton.Size = New System.Drawing.Size(124, 41)
        Me.BalanceButton.TabIndex = 425
        Me.BalanceButton.Text = "Consulta Saldo"
        Me.BalanceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BalanceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnAnulacion
        '
        Me.ReturnButton.Appearance = Appearance2
        Me.ReturnButton.BackColor = System.Drawing.Color.Transparent
        Me.ReturnButton.ConHover = True
        Me.ReturnButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReturnButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReturnButton.Image = Nothing
        Me.ReturnButton.Location = New System.Drawing.Point(312, 13)
        Me.ReturnButton.Name = "BtnAnulacion"
        Me.ReturnButton.PressedAppearance = Appearance2
        Me.ReturnButton.Size = New System.Drawing.Size(124, 41)
        Me.ReturnButton.TabIndex = 424
        Me.ReturnButton.Text = "Devolución"
        Me.ReturnButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReturnButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnConsultaEstado
        '
        Me.StatusButton.Appearance = Appearance6
        Me.StatusButton.BackColor = System.Drawing.Color.Transparent
        Me.StatusButton.ConHover = True
        Me.StatusButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StatusButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.StatusButton.Image = Nothing
        Me.StatusButton.Location = New System.Drawing.Point(172, 13)
        Me.StatusButton.Name = "BtnConsultaEstado"
        Me.StatusButton.PressedAppearance = Appearance6
        Me.StatusButton.Size = New System.Drawing.Size(124, 41)
        Me.StatusButton.TabIndex = 67
        Me.StatusButton.Text = "Consulta Estado"
        Me.StatusButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnImprimir
        '
        Me.PrintButton.Appearance = Appearance7
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(32, 13)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance7
        Me.PrintButton.Size = New System.Drawing.Size(124, 41)
        Me.PrintButton.TabIndex = 66
        Me.PrintButton.Text = "Imprimir Recibo"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'BtnSalir
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(736, 13)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(144, 41)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PanelTotales
        '
        Me.TotalsPanel.BackColor = System.Drawing.Color.White
        Me.TotalsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalsPanel.Controls.Add(Me.TotalLabel)
        Me.TotalsPanel.Controls.Add(Me.RechargesLabel)
        Me.TotalsPanel.Controls.Add(Me.CancellationsLabel)
        Me.TotalsPanel.Controls.Add(Me.TotalCaption)
        Me.TotalsPanel.Controls.Add(Me.ReturnsCaption)
        Me.TotalsPanel.Controls.Add(Me.SalesCaption)
        Me.TotalsPanel.Location = New System.Drawing.Point(7, 440)
        Me.TotalsPanel.Name = "PanelTotales"
        Me.TotalsPanel.Size = New System.Drawing.Size(900, 55)
        Me.TotalsPanel.TabIndex = 72
        '
        'LblTotal
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(724, 15)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(86, 23)
        Me.TotalLabel.TabIndex = 13
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalLabel.Value = Nothing
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalLabel.VerMoneda = True
        '
        'LblRecargas
        '
        Me.RechargesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RechargesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RechargesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RechargesLabel.Location = New System.Drawing.Point(153, 15)
        Me.RechargesLabel.Name = "LblRecargas"
        Me.RechargesLabel.Size = New System.Drawing.Size(86, 23)
        Me.RechargesLabel.TabIndex = 12
        Me.RechargesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RechargesLabel.Value = Nothing
        Me.RechargesLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.RechargesLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.RechargesLabel.VerMoneda = True
        '
        'LblAnulaciones
        '
        Me.CancellationsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancellationsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancellationsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancellationsLabel.Location = New System.Drawing.Point(438, 15)
        Me.CancellationsLabel.Name = "LblAnulaciones"
        Me.CancellationsLabel.Size = New System.Drawing.Size(86, 23)
        Me.CancellationsLabel.TabIndex = 11
        Me.CancellationsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancellationsLabel.Value = Nothing
        Me.CancellationsLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.CancellationsLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.CancellationsLabel.VerMoneda = True
        '
        'Lbl3
        '
        Me.TotalCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaption.Location = New System.Drawing.Point(598, 15)
        Me.TotalCaption.Name = "Lbl3"
        Me.TotalCaption.Size = New System.Drawing.Size(120, 23)
        Me.TotalCaption.TabIndex = 10
        Me.TotalCaption.Text = "TOTAL"
        Me.TotalCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl2
        '
        Me.ReturnsCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReturnsCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnsCaption.Location = New System.Drawing.Point(312, 15)
        Me.ReturnsCaption.Name = "Lbl2"
        Me.ReturnsCaption.Size = New System.Drawing.Size(120, 23)
        Me.ReturnsCaption.TabIndex = 9
        Me.ReturnsCaption.Text = "DEVOLUCIONES"
        Me.ReturnsCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl1
        '
        Me.SalesCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalesCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesCaption.Location = New System.Drawing.Point(27, 15)
        Me.SalesCaption.Name = "Lbl1"
        Me.SalesCaption.Size = New System.Drawing.Size(120, 23)
        Me.SalesCaption.TabIndex = 8
        Me.SalesCaption.Text = "VENTAS"
        Me.SalesCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.HistoryGrid)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Location = New System.Drawing.Point(7, 79)
        Me.GridPanel.Name = "Panel3"
        Me.GridPanel.Size = New System.Drawing.Size(900, 353)
        Me.GridPanel.TabIndex = 73
        '
        'Grid
        '
        Me.HistoryGrid.ArribaAbajo = False
        Me.HistoryGrid.AsignarLayoutEdicion = False
        Me.HistoryGrid.AsignarLayoutLectura = False
        Me.HistoryGrid.BloquearEdicion = False
        Me.HistoryGrid.DataSource = Me.HistoryDataSet
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance4.FontData.SizeInPoints = 12.0!
        Me.HistoryGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn4.Header.Appearance = Appearance11
        UltraGridColumn4.Header.VisiblePosition = 6
        UltraGridColumn4.Width = 172
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn5.CellAppearance = Appearance12
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn5.Header.Appearance = Appearance13
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.MaskInput = "{LOC}mm/dd/yyyy hh:mm"
        UltraGridColumn5.Width = 173
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn8.CellAppearance = Appearance14
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Center
        UltraGridColumn8.Header.Appearance = Appearance15
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn8.Width = 118
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance27.FontData.BoldAsString = "True"
        UltraGridColumn38.Header.Appearance = Appearance27
        UltraGridColumn38.Header.VisiblePosition = 12
        UltraGridColumn38.Hidden = True
        UltraGridColumn38.Width = 370
        UltraGridColumn39.Header.VisiblePosition = 8
        UltraGridColumn40.Header.VisiblePosition = 7
        UltraGridColumn41.Header.VisiblePosition = 9
        UltraGridColumn42.Header.VisiblePosition = 10
        UltraGridColumn43.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43})
        Me.HistoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.HistoryGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HistoryGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.HistoryGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.HistoryGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HistoryGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.HistoryGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HistoryGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HistoryGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.HistoryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HistoryGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HistoryGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.Khaki
        Me.HistoryGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.HistoryGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.HistoryGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.HistoryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.HistoryGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.HistoryGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.HistoryGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.HistoryGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.HistoryGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.HistoryGrid.DisplayLayout.Override.CellAppearance = Appearance22
        Me.HistoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.HistoryGrid.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.HistoryGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.Lavender
        Appearance24.BackColor2 = System.Drawing.Color.SlateGray
        Appearance24.ForeColor = System.Drawing.Color.Black
        Appearance24.TextHAlign = Infragistics.Win.HAlign.Left
        Me.HistoryGrid.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.HistoryGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.Color.AliceBlue
        Me.HistoryGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.Lavender
        Appearance26.BorderColor = System.Drawing.Color.Black
        Me.HistoryGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Me.HistoryGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.HistoryGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.[Fixed]
        Me.HistoryGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HistoryGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HistoryGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HistoryGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance8
        Me.HistoryGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.HistoryGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.HistoryGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.HistoryGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.HistoryGrid.Location = New System.Drawing.Point(27, 14)
        Me.HistoryGrid.Name = "Grid"
        Me.HistoryGrid.Size = New System.Drawing.Size(783, 317)
        Me.HistoryGrid.TabIndex = 64
        '
        'HistoryDataSet
        '
        Me.HistoryDataSet.DataSetName = "DsRecargasMovilHistorico"
        Me.HistoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnFin
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance9
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(829, 288)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance9
        Me.EndButton.Size = New System.Drawing.Size(46, 46)
        Me.EndButton.TabIndex = 64
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnDown
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance10
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.abajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(829, 236)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance10
        Me.DownButton.Size = New System.Drawing.Size(46, 46)
        Me.DownButton.TabIndex = 63
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.abajo
        '
        'BtnInicio
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance28
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(829, 14)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance28
        Me.HomeButton.Size = New System.Drawing.Size(46, 46)
        Me.HomeButton.TabIndex = 61
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioHorizontal
        '
        'BtnUp
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance29
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.arriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(829, 66)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance29
        Me.UpButton.Size = New System.Drawing.Size(46, 46)
        Me.UpButton.TabIndex = 62
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.arriba
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "RecargasMovil_Historico"
        Me.HistoryBindingSource.DataSource = Me.HistoryDataSet
        '
        'RechargeHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 571)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvRecargasMovilHistorico"
        Me.ShowInTaskbar = False
        Me.Text = "HISTORIAL DE RECARGAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SearchPanel.ResumeLayout(False)
        Me.TotalsPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.HistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaption As System.Windows.Forms.Label
    Friend WithEvents StatusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalsPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RechargesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents CancellationsLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaption As System.Windows.Forms.Label
    Friend WithEvents ReturnsCaption As System.Windows.Forms.Label
    Friend WithEvents SalesCaption As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HistoryGrid As CapaUtil.TellaNoGrid
    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoryDataSet As CapaDatos.DsRecargasMovilHistorico
    Friend WithEvents ReturnButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BalanceButton As CapaUtil.TellaNoBotonSinFoco
End Class
