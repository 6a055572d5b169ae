<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValesHistoryForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Vales", -1)
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieTpv_Documento")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Documento")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Documento")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Documento")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieTpv_Documento_Inicial")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Documento_Inicial")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento_Inicial")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Documento_Inicial")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Documento_Inicial")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Impresiones")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gastado")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Gastado")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieTpv_Documento_Gastado")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Documento_Gastado")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento_Gastado")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Documento_Gastado")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Documento_Gastado")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anulado")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Empleado")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Turno")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Id_Documento")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empleado")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SummaryPanel = New System.Windows.Forms.Panel()
        Me.BlockedPanel = New System.Windows.Forms.Panel()
        Me.BlockedAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.BlockedCountLabel = New System.Windows.Forms.Label()
        Me.BlockedCaptionLabel = New System.Windows.Forms.Label()
        Me.SpentPanel = New System.Windows.Forms.Panel()
        Me.SpentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SpentCountLabel = New System.Windows.Forms.Label()
        Me.UnspentPanel = New System.Windows.Forms.Panel()
        Me.UnspentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UnspentCountLabel = New System.Windows.Forms.Label()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.TotalAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalCountLabel = New System.Windows.Forms.Label()
        Me.UnspentHeaderLabel = New System.Windows.Forms.Label()
        Me.SpentHeaderLabel = New System.Windows.Forms.Label()
        Me.TotalHeaderLabel = New System.Windows.Forms.Label()
        Me.DetailClientCodeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DetailClientNameLabel = New System.Windows.Forms.Label()
        Me.DetailPrintCountLabel = New System.Windows.Forms.Label()
        Me.DetailNumberLabel = New System.Windows.Forms.Label()
        Me.DetailTerminalLabel = New System.Windows.Forms.Label()
        Me.DetailIssueDocLabel = New System.Windows.Forms.Label()
        Me.DetailReceiptDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DetailReceiptDocLabel = New System.Windows.Forms.Label()
        Me.DetailIssueDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DetailAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ReceiptDateCaptionLabel = New System.Windows.Forms.Label()
        Me.ReceiptDocCaptionLabel = New System.Windows.Forms.Label()
        Me.IssueDateCaptionLabel = New System.Windows.Forms.Label()
        Me.DetailStatusLabel = New System.Windows.Forms.Label()
        Me.PrintCountCaptionLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AmountCaptionLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ValesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ValesDataSet = New CapaDatos.DsVales()
        Me.ScrollEndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollHomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ShowSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HideSpentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.AllClientsButton = New CapaUtil.TellaNoBotonClick()
        Me.FindClientButton = New CapaUtil.TellaNoBotonClick()
        Me.CodCliente = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NombreCliente = New System.Windows.Forms.Label()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.FindEndTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.EndTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.EndTerminalNameLabel = New System.Windows.Forms.Label()
        Me.EndTerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.FindStartTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.StartTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.StartTerminalNameLabel = New System.Windows.Forms.Label()
        Me.StartTerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BlockButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SummaryPanel.SuspendLayout()
        Me.BlockedPanel.SuspendLayout()
        Me.SpentPanel.SuspendLayout()
        Me.UnspentPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HideSpentButton)
        Me.PanelPie.Controls.Add(Me.BlockButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Controls.Add(Me.ShowSpentButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 608)
        Me.PanelPie.Size = New System.Drawing.Size(999, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FilterPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.SummaryPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(999, 677)
        Me.PanelPpal.Controls.SetChildIndex(Me.SummaryPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FilterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance43
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(733, 11)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance43
        Me.ExitButton.Size = New System.Drawing.Size(162, 45)
        Me.ExitButton.TabIndex = 64
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SummaryPanel
        '
        Me.SummaryPanel.BackColor = System.Drawing.Color.White
        Me.SummaryPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryPanel.Controls.Add(Me.BlockedPanel)
        Me.SummaryPanel.Controls.Add(Me.BlockedCaptionLabel)
        Me.SummaryPanel.Controls.Add(Me.SpentPanel)
        Me.SummaryPanel.Controls.Add(Me.UnspentPanel)
        Me.SummaryPanel.Controls.Add(Me.TotalPanel)
        Me.SummaryPanel.Controls.Add(Me.UnspentHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.SpentHeaderLabel)
        Me.SummaryPanel.Controls.Add(Me.TotalHeaderLabel)
        Me.SummaryPanel.Location = New System.Drawing.Point(6, 533)
        Me.SummaryPanel.Name = "Panel1"
        Me.SummaryPanel.Size = New System.Drawing.Size(986, 71)
        Me.SummaryPanel.TabIndex = 65
        '
        'BlockedPanel
        '
        Me.BlockedPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockedPanel.Controls.Add(Me.BlockedAmountLabel)
        Me.BlockedPanel.Controls.Add(Me.BlockedCountLabel)
        Me.BlockedPanel.Location = New System.Drawing.Point(779, 36)
        Me.BlockedPanel.Name = "Panel3"
        Me.BlockedPanel.Size = New System.Drawing.Size(146, 23)
        Me.BlockedPanel.TabIndex = 74
        '
        'BlockedAmountLabel
        '
        Me.BlockedAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedAmountLabel.Location = New System.Drawing.Point(69, 0)
        Me.BlockedAmountLabel.Name = "LblBloqueadosImp"
        Me.BlockedAmountLabel.Size = New System.Drawing.Size(70, 21)
        Me.BlockedAmountLabel.TabIndex = 71
        Me.BlockedAmountLabel.Text = "8888,88 €"
        Me.BlockedAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BlockedAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.BlockedAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.BlockedAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.BlockedAmountLabel.VerMoneda = True
        '
        'BlockedCountLabel
        '
        Me.BlockedCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BlockedCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedCountLabel.Location = New System.Drawing.Point(5, 0)
        Me.BlockedCountLabel.Name = "LblBloqueadosN"
        Me.BlockedCountLabel.Size = New System.Drawing.Size(64, 21)
        Me.BlockedCountLabel.TabIndex = 14
        Me.BlockedCountLabel.Text = "888 vales"
        Me.BlockedCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BlockedCaptionLabel
        '
        Me.BlockedCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockedCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockedCaptionLabel.Location = New System.Drawing.Point(779, 10)
        Me.BlockedCaptionLabel.Name = "Label15"
        Me.BlockedCaptionLabel.Size = New System.Drawing.Size(146, 23)
        Me.BlockedCaptionLabel.TabIndex = 73
        Me.BlockedCaptionLabel.Text = "BLOQUEADOS"
        Me.BlockedCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpentPanel
        '
        Me.SpentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentPanel.Controls.Add(Me.SpentAmountLabel)
        Me.SpentPanel.Controls.Add(Me.SpentCountLabel)
        Me.SpentPanel.Location = New System.Drawing.Point(539, 36)
        Me.SpentPanel.Name = "Panel6"
        Me.SpentPanel.Size = New System.Drawing.Size(146, 23)
        Me.SpentPanel.TabIndex = 72
        '
        'SpentAmountLabel
        '
        Me.SpentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentAmountLabel.Location = New System.Drawing.Point(69, 0)
        Me.SpentAmountLabel.Name = "LblGastadosImp"
        Me.SpentAmountLabel.Size = New System.Drawing.Size(70, 21)
        Me.SpentAmountLabel.TabIndex = 71
        Me.SpentAmountLabel.Text = "8888,88 €"
        Me.SpentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpentAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.SpentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SpentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.SpentAmountLabel.VerMoneda = True
        '
        'SpentCountLabel
        '
        Me.SpentCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SpentCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentCountLabel.Location = New System.Drawing.Point(5, 0)
        Me.SpentCountLabel.Name = "LblGastadosN"
        Me.SpentCountLabel.Size = New System.Drawing.Size(64, 21)
        Me.SpentCountLabel.TabIndex = 14
        Me.SpentCountLabel.Text = "888 vales"
        Me.SpentCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnspentPanel
        '
        Me.UnspentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnspentPanel.Controls.Add(Me.UnspentAmountLabel)
        Me.UnspentPanel.Controls.Add(Me.UnspentCountLabel)
        Me.UnspentPanel.Location = New System.Drawing.Point(299, 35)
        Me.UnspentPanel.Name = "Panel5"
        Me.UnspentPanel.Size = New System.Drawing.Size(146, 23)
        Me.UnspentPanel.TabIndex = 71
        '
        'UnspentAmountLabel
        '
        Me.UnspentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentAmountLabel.Location = New System.Drawing.Point(69, 0)
        Me.UnspentAmountLabel.Name = "LblSinGastarImp"
        Me.UnspentAmountLabel.Size = New System.Drawing.Size(70, 21)
        Me.UnspentAmountLabel.TabIndex = 71
        Me.UnspentAmountLabel.Text = "8888,88 €"
        Me.UnspentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UnspentAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.UnspentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.UnspentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.UnspentAmountLabel.VerMoneda = True
        '
        'UnspentCountLabel
        '
        Me.UnspentCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnspentCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentCountLabel.Location = New System.Drawing.Point(5, 0)
        Me.UnspentCountLabel.Name = "LblSinGastarN"
        Me.UnspentCountLabel.Size = New System.Drawing.Size(64, 21)
        Me.UnspentCountLabel.TabIndex = 14
        Me.UnspentCountLabel.Text = "888 vales"
        Me.UnspentCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalPanel
        '
        Me.TotalPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalAmountLabel)
        Me.TotalPanel.Controls.Add(Me.TotalCountLabel)
        Me.TotalPanel.Location = New System.Drawing.Point(59, 36)
        Me.TotalPanel.Name = "Panel4"
        Me.TotalPanel.Size = New System.Drawing.Size(146, 23)
        Me.TotalPanel.TabIndex = 70
        '
        'TotalAmountLabel
        '
        Me.TotalAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmountLabel.Location = New System.Drawing.Point(69, 0)
        Me.TotalAmountLabel.Name = "LblTotalValesImp"
        Me.TotalAmountLabel.Size = New System.Drawing.Size(70, 21)
        Me.TotalAmountLabel.TabIndex = 71
        Me.TotalAmountLabel.Text = "8888,88 €"
        Me.TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.TotalAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmountLabel.VerMoneda = True
        '
        'TotalCountLabel
        '
        Me.TotalCountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalCountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCountLabel.Location = New System.Drawing.Point(5, 0)
        Me.TotalCountLabel.Name = "LblTotalValesN"
        Me.TotalCountLabel.Size = New System.Drawing.Size(64, 21)
        Me.TotalCountLabel.TabIndex = 14
        Me.TotalCountLabel.Text = "888 vales"
        Me.TotalCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UnspentHeaderLabel
        '
        Me.UnspentHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnspentHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnspentHeaderLabel.Location = New System.Drawing.Point(299, 10)
        Me.UnspentHeaderLabel.Name = "Lbl2"
        Me.UnspentHeaderLabel.Size = New System.Drawing.Size(146, 23)
        Me.UnspentHeaderLabel.TabIndex = 13
        Me.UnspentHeaderLabel.Text = "SIN GASTAR"
        Me.UnspentHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpentHeaderLabel
        '
        Me.SpentHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpentHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpentHeaderLabel.Location = New System.Drawing.Point(539, 10)
        Me.SpentHeaderLabel.Name = "Lbl3"
        Me.SpentHeaderLabel.Size = New System.Drawing.Size(146, 23)
        Me.SpentHeaderLabel.TabIndex = 9
        Me.SpentHeaderLabel.Text = "GASTADOS"
        Me.SpentHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalHeaderLabel
        '
        Me.TotalHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalHeaderLabel.Location = New System.Drawing.Point(59, 10)
        Me.TotalHeaderLabel.Name = "Lbl1"
        Me.TotalHeaderLabel.Size = New System.Drawing.Size(146, 23)
        Me.TotalHeaderLabel.TabIndex = 8
        Me.TotalHeaderLabel.Text = "TOTAL VALES"
        Me.TotalHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailClientCodeLabel
        '
        Me.DetailClientCodeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailClientCodeLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailClientCodeLabel.Location = New System.Drawing.Point(91, 140)
        Me.DetailClientCodeLabel.Name = "LblDetCodCli"
        Me.DetailClientCodeLabel.Size = New System.Drawing.Size(37, 14)
        Me.DetailClientCodeLabel.TabIndex = 38
        Me.DetailClientCodeLabel.Text = "88888"
        Me.DetailClientCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailClientCodeLabel.Value = New Decimal(New Integer() {88888, 0, 0, 0})
        Me.DetailClientCodeLabel.VerCeros = False
        Me.DetailClientCodeLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 14)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Detalle del Vale"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailClientNameLabel
        '
        Me.DetailClientNameLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailClientNameLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailClientNameLabel.Location = New System.Drawing.Point(6, 160)
        Me.DetailClientNameLabel.Name = "LblDetNomCli"
        Me.DetailClientNameLabel.Size = New System.Drawing.Size(210, 14)
        Me.DetailClientNameLabel.TabIndex = 35
        Me.DetailClientNameLabel.Text = "Juan Pérez Martínez"
        Me.DetailClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailPrintCountLabel
        '
        Me.DetailPrintCountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailPrintCountLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailPrintCountLabel.Location = New System.Drawing.Point(91, 120)
        Me.DetailPrintCountLabel.Name = "LblDetNumImp"
        Me.DetailPrintCountLabel.Size = New System.Drawing.Size(26, 14)
        Me.DetailPrintCountLabel.TabIndex = 34
        Me.DetailPrintCountLabel.Text = "888"
        Me.DetailPrintCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailNumberLabel
        '
        Me.DetailNumberLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailNumberLabel.Location = New System.Drawing.Point(91, 60)
        Me.DetailNumberLabel.Name = "LblDetNumero"
        Me.DetailNumberLabel.Size = New System.Drawing.Size(45, 14)
        Me.DetailNumberLabel.TabIndex = 33
        Me.DetailNumberLabel.Text = "88888"
        Me.DetailNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailTerminalLabel
        '
        Me.DetailTerminalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailTerminalLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailTerminalLabel.Location = New System.Drawing.Point(91, 80)
        Me.DetailTerminalLabel.Name = "LblDetTerminal"
        Me.DetailTerminalLabel.Size = New System.Drawing.Size(45, 14)
        Me.DetailTerminalLabel.TabIndex = 32
        Me.DetailTerminalLabel.Text = "88888"
        Me.DetailTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailIssueDocLabel
        '
        Me.DetailIssueDocLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailIssueDocLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailIssueDocLabel.Location = New System.Drawing.Point(138, 200)
        Me.DetailIssueDocLabel.Name = "LblDetDocEm"
        Me.DetailIssueDocLabel.Size = New System.Drawing.Size(92, 14)
        Me.DetailIssueDocLabel.TabIndex = 31
        Me.DetailIssueDocLabel.Text = "888888FF888888"
        Me.DetailIssueDocLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailReceiptDateLabel
        '
        Me.DetailReceiptDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailReceiptDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailReceiptDateLabel.Location = New System.Drawing.Point(138, 259)
        Me.DetailReceiptDateLabel.Name = "LblDetFechaRec"
        Me.DetailReceiptDateLabel.Size = New System.Drawing.Size(99, 14)
        Me.DetailReceiptDateLabel.TabIndex = 30
        Me.DetailReceiptDateLabel.Text = "18/08/2008"
        Me.DetailReceiptDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailReceiptDateLabel.Value = New Date(2008, 8, 18, 0, 0, 0, 0)
        Me.DetailReceiptDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DetailReceiptDocLabel
        '
        Me.DetailReceiptDocLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailReceiptDocLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailReceiptDocLabel.Location = New System.Drawing.Point(138, 279)
        Me.DetailReceiptDocLabel.Name = "LblDetDocRec"
        Me.DetailReceiptDocLabel.Size = New System.Drawing.Size(92, 14)
        Me.DetailReceiptDocLabel.TabIndex = 29
        Me.DetailReceiptDocLabel.Text = "888888FF888888"
        Me.DetailReceiptDocLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailIssueDateLabel
        '
        Me.DetailIssueDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailIssueDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailIssueDateLabel.Location = New System.Drawing.Point(138, 180)
        Me.DetailIssueDateLabel.Name = "LblDetFechaEm"
        Me.DetailIssueDateLabel.Size = New System.Drawing.Size(99, 14)
        Me.DetailIssueDateLabel.TabIndex = 28
        Me.DetailIssueDateLabel.Text = "18/08/2008"
        Me.DetailIssueDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailIssueDateLabel.Value = New Date(2008, 8, 18, 0, 0, 0, 0)
        Me.DetailIssueDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DetailAmountLabel
        '
        Me.DetailAmountLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailAmountLabel.ForeColor = System.Drawing.Color.Black
        Me.DetailAmountLabel.Location = New System.Drawing.Point(91, 100)
        Me.DetailAmountLabel.Name = "LblDetImporte"
        Me.DetailAmountLabel.Size = New System.Drawing.Size(55, 14)
        Me.DetailAmountLabel.TabIndex = 27
        Me.DetailAmountLabel.Text = "8888,88 €"
        Me.DetailAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailAmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.DetailAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DetailAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.DetailAmountLabel.VerMoneda = True
        '
        'ReceiptDateCaptionLabel
        '
        Me.ReceiptDateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptDateCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.ReceiptDateCaptionLabel.Location = New System.Drawing.Point(6, 259)
        Me.ReceiptDateCaptionLabel.Name = "Label11"
        Me.ReceiptDateCaptionLabel.Size = New System.Drawing.Size(131, 14)
        Me.ReceiptDateCaptionLabel.TabIndex = 26
        Me.ReceiptDateCaptionLabel.Text = "Fecha recepción"
        Me.ReceiptDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReceiptDocCaptionLabel
        '
        Me.ReceiptDocCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptDocCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.ReceiptDocCaptionLabel.Location = New System.Drawing.Point(6, 279)
        Me.ReceiptDocCaptionLabel.Name = "Label10"
        Me.ReceiptDocCaptionLabel.Size = New System.Drawing.Size(131, 14)
        Me.ReceiptDocCaptionLabel.TabIndex = 25
        Me.ReceiptDocCaptionLabel.Text = "Documento recepción"
        Me.ReceiptDocCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IssueDateCaptionLabel
        '
        Me.IssueDateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssueDateCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.IssueDateCaptionLabel.Location = New System.Drawing.Point(6, 180)
        Me.IssueDateCaptionLabel.Name = "Label9"
        Me.IssueDateCaptionLabel.Size = New System.Drawing.Size(131, 14)
        Me.IssueDateCaptionLabel.TabIndex = 24
        Me.IssueDateCaptionLabel.Text = "Fecha emisión"
        Me.IssueDateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailStatusLabel
        '
        Me.DetailStatusLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailStatusLabel.ForeColor = System.Drawing.Color.Red
        Me.DetailStatusLabel.Location = New System.Drawing.Point(6, 239)
        Me.DetailStatusLabel.Name = "LblDetEstado"
        Me.DetailStatusLabel.Size = New System.Drawing.Size(107, 14)
        Me.DetailStatusLabel.TabIndex = 23
        Me.DetailStatusLabel.Text = "GASTADO"
        Me.DetailStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetailStatusLabel.Visible = False
        '
        'PrintCountCaptionLabel
        '
        Me.PrintCountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintCountCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PrintCountCaptionLabel.Location = New System.Drawing.Point(6, 120)
        Me.PrintCountCaptionLabel.Name = "Label7"
        Me.PrintCountCaptionLabel.Size = New System.Drawing.Size(84, 14)
        Me.PrintCountCaptionLabel.TabIndex = 22
        Me.PrintCountCaptionLabel.Text = "Impresiones"
        Me.PrintCountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Cliente"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountCaptionLabel
        '
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(6, 100)
        Me.AmountCaptionLabel.Name = "Label5"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(84, 14)
        Me.AmountCaptionLabel.TabIndex = 20
        Me.AmountCaptionLabel.Text = "Importe"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 14)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Documento emisión"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Terminal"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Núm. vale"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.DetailPanel)
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Controls.Add(Me.ScrollEndButton)
        Me.GridPanel.Controls.Add(Me.ScrollHomeButton)
        Me.GridPanel.Controls.Add(Me.ScrollDownButton)
        Me.GridPanel.Controls.Add(Me.ScrollUpButton)
        Me.GridPanel.Location = New System.Drawing.Point(6, 101)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(986, 426)
        Me.GridPanel.TabIndex = 66
        '
        'DetailPanel
        '
        Me.DetailPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.Label8)
        Me.DetailPanel.Controls.Add(Me.DetailIssueDocLabel)
        Me.DetailPanel.Controls.Add(Me.PrintCountCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DetailClientCodeLabel)
        Me.DetailPanel.Controls.Add(Me.DetailAmountLabel)
        Me.DetailPanel.Controls.Add(Me.PrintButton)
        Me.DetailPanel.Controls.Add(Me.Label6)
        Me.DetailPanel.Controls.Add(Me.DetailReceiptDateLabel)
        Me.DetailPanel.Controls.Add(Me.AmountCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.Label3)
        Me.DetailPanel.Controls.Add(Me.DetailReceiptDocLabel)
        Me.DetailPanel.Controls.Add(Me.Label2)
        Me.DetailPanel.Controls.Add(Me.DetailTerminalLabel)
        Me.DetailPanel.Controls.Add(Me.DetailIssueDateLabel)
        Me.DetailPanel.Controls.Add(Me.DetailNumberLabel)
        Me.DetailPanel.Controls.Add(Me.DetailClientNameLabel)
        Me.DetailPanel.Controls.Add(Me.Label4)
        Me.DetailPanel.Controls.Add(Me.ReceiptDateCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DetailStatusLabel)
        Me.DetailPanel.Controls.Add(Me.IssueDateCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.ReceiptDocCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.DetailPrintCountLabel)
        Me.DetailPanel.Location = New System.Drawing.Point(733, 12)
        Me.DetailPanel.Name = "PanelDetalle"
        Me.DetailPanel.Size = New System.Drawing.Size(244, 398)
        Me.DetailPanel.TabIndex = 70
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.Appearance = Appearance44
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Enabled = False
        Me.PrintButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(114, 344)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance44
        Me.PrintButton.Size = New System.Drawing.Size(115, 38)
        Me.PrintButton.TabIndex = 67
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Grid
        '
        Me.Grid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ValesBindingSource
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Grid.DisplayLayout.Appearance = Appearance50
        UltraGridColumn36.Header.Caption = "Número"
        UltraGridColumn36.Header.VisiblePosition = 1
        UltraGridColumn37.Header.Caption = "Term."
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn37.MinWidth = 14
        UltraGridColumn37.Width = 100
        UltraGridColumn38.Header.VisiblePosition = 2
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn40.Header.VisiblePosition = 4
        UltraGridColumn41.Header.VisiblePosition = 5
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 6
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 7
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 8
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 10
        UltraGridColumn46.Header.VisiblePosition = 9
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 11
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 12
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.Header.VisiblePosition = 13
        UltraGridColumn49.Hidden = True
        UltraGridColumn50.Header.VisiblePosition = 14
        UltraGridColumn50.Hidden = True
        UltraGridColumn51.Header.VisiblePosition = 15
        UltraGridColumn52.Header.Caption = "Impr."
        UltraGridColumn52.Header.VisiblePosition = 16
        UltraGridColumn52.Hidden = True
        UltraGridColumn53.Header.VisiblePosition = 17
        UltraGridColumn53.Hidden = True
        UltraGridColumn54.Header.Caption = "Gastado"
        UltraGridColumn54.Header.VisiblePosition = 18
        UltraGridColumn55.Header.VisiblePosition = 21
        UltraGridColumn56.Header.VisiblePosition = 19
        UltraGridColumn56.Hidden = True
        UltraGridColumn57.Header.VisiblePosition = 20
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 22
        UltraGridColumn58.Hidden = True
        UltraGridColumn59.Header.VisiblePosition = 23
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 24
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.VisiblePosition = 25
        UltraGridColumn62.Header.VisiblePosition = 26
        UltraGridColumn63.Header.VisiblePosition = 27
        UltraGridColumn64.Header.VisiblePosition = 28
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.GroupByBox.Hidden = True
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.Khaki
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.CardAreaAppearance = Appearance51
        Appearance52.BorderColor = System.Drawing.Color.Silver
        Appearance52.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid.DisplayLayout.Override.CellAppearance = Appearance52
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        Appearance53.BackColor = System.Drawing.SystemColors.Control
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.GroupByRowAppearance = Appearance53
        Appearance54.BackColor = System.Drawing.Color.Lavender
        Appearance54.BackColor2 = System.Drawing.Color.SlateGray
        Appearance54.ForeColor = System.Drawing.Color.Black
        Appearance54.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance55.BackColor = System.Drawing.Color.Lavender
        Appearance55.BorderColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance55
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance56
        Me.Grid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(13, 10)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(659, 404)
        Me.Grid.TabIndex = 62
        '
        'ValesBindingSource
        '
        Me.ValesBindingSource.DataMember = "Vales"
        Me.ValesBindingSource.DataSource = Me.ValesDataSet
        '
        'ValesDataSet
        '
        Me.ValesDataSet.DataSetName = "DsVales"
        Me.ValesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScrollEndButton
        '
        Me.ScrollEndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollEndButton.Appearance = Appearance57
        Me.ScrollEndButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollEndButton.ConHover = True
        Me.ScrollEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ScrollEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Flecha
        Me.ScrollEndButton.Image = Nothing
        Me.ScrollEndButton.Location = New System.Drawing.Point(678, 360)
        Me.ScrollEndButton.Name = "BtnFin"
        Me.ScrollEndButton.PressedAppearance = Appearance57
        Me.ScrollEndButton.Size = New System.Drawing.Size(50, 50)
        Me.ScrollEndButton.TabIndex = 62
        Me.ScrollEndButton.Text = Nothing
        Me.ScrollEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Flecha
        '
        'ScrollHomeButton
        '
        Me.ScrollHomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollHomeButton.Appearance = Appearance58
        Me.ScrollHomeButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollHomeButton.ConHover = True
        Me.ScrollHomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollHomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ScrollHomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollHomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.ScrollHomeButton.Image = Nothing
        Me.ScrollHomeButton.Location = New System.Drawing.Point(678, 12)
        Me.ScrollHomeButton.Name = "BtnInicio"
        Me.ScrollHomeButton.PressedAppearance = Appearance58
        Me.ScrollHomeButton.Size = New System.Drawing.Size(50, 50)
        Me.ScrollHomeButton.TabIndex = 59
        Me.ScrollHomeButton.Text = Nothing
        Me.ScrollHomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollHomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollDownButton.Appearance = Appearance59
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(678, 288)
        Me.ScrollDownButton.Name = "BtnDown"
        Me.ScrollDownButton.PressedAppearance = Appearance59
        Me.ScrollDownButton.Size = New System.Drawing.Size(50, 50)
        Me.ScrollDownButton.TabIndex = 61
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollUpButton.Appearance = Appearance60
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(678, 84)
        Me.ScrollUpButton.Name = "BtnUp"
        Me.ScrollUpButton.PressedAppearance = Appearance60
        Me.ScrollUpButton.Size = New System.Drawing.Size(50, 50)
        Me.ScrollUpButton.TabIndex = 60
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ScrollUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'ShowSpentButton
        '
        Me.ShowSpentButton.Appearance = Appearance61
        Me.ShowSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowSpentButton.ConHover = True
        Me.ShowSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ShowSpentButton.Image = Nothing
        Me.ShowSpentButton.Location = New System.Drawing.Point(101, 11)
        Me.ShowSpentButton.Name = "BtnVerGastados"
        Me.ShowSpentButton.PressedAppearance = Appearance61
        Me.ShowSpentButton.Size = New System.Drawing.Size(162, 45)
        Me.ShowSpentButton.TabIndex = 68
        Me.ShowSpentButton.Text = "Mostrar Vales Gastados"
        Me.ShowSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.ShowSpentButton.Visible = False
        '
        'HideSpentButton
        '
        Me.HideSpentButton.Appearance = Appearance62
        Me.HideSpentButton.BackColor = System.Drawing.Color.Transparent
        Me.HideSpentButton.ConHover = True
        Me.HideSpentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HideSpentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideSpentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HideSpentButton.Image = Nothing
        Me.HideSpentButton.Location = New System.Drawing.Point(101, 11)
        Me.HideSpentButton.Name = "BtnOcultarGastados"
        Me.HideSpentButton.PressedAppearance = Appearance62
        Me.HideSpentButton.Size = New System.Drawing.Size(162, 45)
        Me.HideSpentButton.TabIndex = 69
        Me.HideSpentButton.Text = "Ocultar Vales Gastados"
        Me.HideSpentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HideSpentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FilterPanel
        '
        Me.FilterPanel.BackColor = System.Drawing.Color.White
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.AllClientsButton)
        Me.FilterPanel.Controls.Add(Me.FindClientButton)
        Me.FilterPanel.Controls.Add(Me.CodCliente)
        Me.FilterPanel.Controls.Add(Me.NombreCliente)
        Me.FilterPanel.Controls.Add(Me.ClientLabel)
        Me.FilterPanel.Controls.Add(Me.LoadButton)
        Me.FilterPanel.Controls.Add(Me.FindEndTerminalButton)
        Me.FilterPanel.Controls.Add(Me.EndTerminalEditor)
        Me.FilterPanel.Controls.Add(Me.EndTerminalNameLabel)
        Me.FilterPanel.Controls.Add(Me.EndTerminalCaptionLabel)
        Me.FilterPanel.Controls.Add(Me.FindStartTerminalButton)
        Me.FilterPanel.Controls.Add(Me.StartTerminalEditor)
        Me.FilterPanel.Controls.Add(Me.StartTerminalNameLabel)
        Me.FilterPanel.Controls.Add(Me.StartTerminalCaptionLabel)
        Me.FilterPanel.Location = New System.Drawing.Point(6, 8)
        Me.FilterPanel.Name = "Panel7"
        Me.FilterPanel.Size = New System.Drawing.Size(986, 87)
        Me.FilterPanel.TabIndex = 70
        '
        'AllClientsButton
        '
        Me.AllClientsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AllClientsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllClientsButton.CausesValidation = False
        Me.AllClientsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllClientsButton.Location = New System.Drawing.Point(639, 46)
        Me.AllClientsButton.Name = "BtnTodosClientes"
        Me.AllClientsButton.Size = New System.Drawing.Size(125, 26)
        Me.AllClientsButton.TabIndex = 73
        Me.AllClientsButton.TabStop = False
        Me.AllClientsButton.Text = "Todos los Clientes"
        Me.AllClientsButton.UseVisualStyleBackColor = False
        '
        'FindClientButton
        '
        Me.FindClientButton.BackColor = System.Drawing.Color.Transparent
        Me.FindClientButton.CausesValidation = False
        Me.FindClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindClientButton.Location = New System.Drawing.Point(220, 48)
        Me.FindClientButton.Name = "BuscarCliente"
        Me.FindClientButton.Size = New System.Drawing.Size(41, 22)
        Me.FindClientButton.TabIndex = 72
        Me.FindClientButton.TabStop = False
        Me.FindClientButton.Text = ". . ."
        Me.FindClientButton.UseVisualStyleBackColor = False
        '
        'CodCliente
        '
        Me.CodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodCliente.Location = New System.Drawing.Point(122, 48)
        Me.CodCliente.MaxLength = 6
        Me.CodCliente.Name = "CodCliente"
        Me.CodCliente.Size = New System.Drawing.Size(94, 22)
        Me.CodCliente.TabIndex = 71
        Me.CodCliente.Text = "0"
        '
        'NombreCliente
        '
        Me.NombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreCliente.Location = New System.Drawing.Point(265, 48)
        Me.NombreCliente.Name = "NombreCliente"
        Me.NombreCliente.Size = New System.Drawing.Size(324, 22)
        Me.NombreCliente.TabIndex = 70
        Me.NombreCliente.Text = "TODOS LOS CLIENTES"
        Me.NombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientLabel
        '
        Me.ClientLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientLabel.Location = New System.Drawing.Point(37, 48)
        Me.ClientLabel.Name = "Label13"
        Me.ClientLabel.Size = New System.Drawing.Size(79, 22)
        Me.ClientLabel.TabIndex = 69
        Me.ClientLabel.Text = "Cliente"
        Me.ClientLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoadButton
        '
        Me.LoadButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(813, 45)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.Size = New System.Drawing.Size(125, 26)
        Me.LoadButton.TabIndex = 68
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'FindEndTerminalButton
        '
        Me.FindEndTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.FindEndTerminalButton.CausesValidation = False
        Me.FindEndTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindEndTerminalButton.Location = New System.Drawing.Point(594, 14)
        Me.FindEndTerminalButton.Name = "BtnBuscarTermFin"
        Me.FindEndTerminalButton.Size = New System.Drawing.Size(41, 22)
        Me.FindEndTerminalButton.TabIndex = 60
        Me.FindEndTerminalButton.TabStop = False
        Me.FindEndTerminalButton.Text = ". . ."
        Me.FindEndTerminalButton.UseVisualStyleBackColor = False
        '
        'EndTerminalEditor
        '
        Me.EndTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalEditor.Location = New System.Drawing.Point(541, 14)
        Me.EndTerminalEditor.MaxLength = 6
        Me.EndTerminalEditor.Name = "TermFin"
        Me.EndTerminalEditor.Size = New System.Drawing.Size(48, 22)
        Me.EndTerminalEditor.TabIndex = 59
        '
        'EndTerminalNameLabel
        '
        Me.EndTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalNameLabel.Location = New System.Drawing.Point(639, 14)
        Me.EndTerminalNameLabel.Name = "LblNomTermFin"
        Me.EndTerminalNameLabel.Size = New System.Drawing.Size(298, 22)
        Me.EndTerminalNameLabel.TabIndex = 58
        Me.EndTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndTerminalCaptionLabel
        '
        Me.EndTerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalCaptionLabel.Location = New System.Drawing.Point(463, 14)
        Me.EndTerminalCaptionLabel.Name = "Label14"
        Me.EndTerminalCaptionLabel.Size = New System.Drawing.Size(74, 22)
        Me.EndTerminalCaptionLabel.TabIndex = 57
        Me.EndTerminalCaptionLabel.Text = "Term. Final"
        Me.EndTerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FindStartTerminalButton
        '
        Me.FindStartTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.FindStartTerminalButton.CausesValidation = False
        Me.FindStartTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindStartTerminalButton.Location = New System.Drawing.Point(175, 14)
        Me.FindStartTerminalButton.Name = "BtnBuscarTermIni"
        Me.FindStartTerminalButton.Size = New System.Drawing.Size(41, 22)
        Me.FindStartTerminalButton.TabIndex = 56
        Me.FindStartTerminalButton.TabStop = False
        Me.FindStartTerminalButton.Text = ". . ."
        Me.FindStartTerminalButton.UseVisualStyleBackColor = False
        '
        'StartTerminalEditor
        '
        Me.StartTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalEditor.Location = New System.Drawing.Point(122, 14)
        Me.StartTerminalEditor.MaxLength = 6
        Me.StartTerminalEditor.Name = "TermIni"
        Me.StartTerminalEditor.Size = New System.Drawing.Size(48, 22)
        Me.StartTerminalEditor.TabIndex = 55
        '
        'StartTerminalNameLabel
        '
        Me.StartTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalNameLabel.Location = New System.Drawing.Point(220, 14)
        Me.StartTerminalNameLabel.Name = "LblNomTermIni"
        Me.StartTerminalNameLabel.Size = New System.Drawing.Size(233, 22)
        Me.StartTerminalNameLabel.TabIndex = 54
        Me.StartTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartTerminalCaptionLabel
        '
        Me.StartTerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalCaptionLabel.Location = New System.Drawing.Point(37, 14)
        Me.StartTerminalCaptionLabel.Name = "Label12"
        Me.StartTerminalCaptionLabel.Size = New System.Drawing.Size(79, 22)
        Me.StartTerminalCaptionLabel.TabIndex = 53
        Me.StartTerminalCaptionLabel.Text = "Term. Inicial"
        Me.StartTerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelectButton
        '
        Me.SelectButton.Appearance = Appearance63
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(526, 11)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance63
        Me.SelectButton.Size = New System.Drawing.Size(162, 45)
        Me.SelectButton.TabIndex = 71
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.SelectButton.Visible = False
        '
        'BlockButton
        '
        Me.BlockButton.Appearance = Appearance64
        Me.BlockButton.BackColor = System.Drawing.Color.Transparent
        Me.BlockButton.ConHover = True
        Me.BlockButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BlockButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BlockButton.Image = Nothing
        Me.BlockButton.Location = New System.Drawing.Point(309, 11)
        Me.BlockButton.Name = "BtnBloquear"
        Me.BlockButton.PressedAppearance = Appearance64
        Me.BlockButton.Size = New System.Drawing.Size(172, 45)
        Me.BlockButton.TabIndex = 74
        Me.BlockButton.Text = "Bloquear Vale"
        Me.BlockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BlockButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ValesHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 677)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvValesHistorial"
        Me.ShowInTaskbar = False
        Me.Text = "HISTORIAL DE VALES EMITIDOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SummaryPanel.ResumeLayout(False)
        Me.BlockedPanel.ResumeLayout(False)
        Me.SpentPanel.ResumeLayout(False)
        Me.UnspentPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        CType(Me.CodCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TotalHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents ScrollEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollHomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents ValesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ValesDataSet As CapaDatos.DsVales
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DetailClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents DetailPrintCountLabel As System.Windows.Forms.Label
    Friend WithEvents DetailNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DetailTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents DetailIssueDocLabel As System.Windows.Forms.Label
    Friend WithEvents DetailReceiptDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailReceiptDocLabel As System.Windows.Forms.Label
    Friend WithEvents DetailIssueDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReceiptDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReceiptDocCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents IssueDateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DetailStatusLabel As System.Windows.Forms.Label
    Friend WithEvents PrintCountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AmountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalCountLabel As System.Windows.Forms.Label
    Friend WithEvents UnspentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DetailClientCodeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShowSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HideSpentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentPanel As System.Windows.Forms.Panel
    Friend WithEvents SpentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SpentCountLabel As System.Windows.Forms.Label
    Friend WithEvents UnspentPanel As System.Windows.Forms.Panel
    Friend WithEvents UnspentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UnspentCountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents FindEndTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents EndTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents EndTerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FindStartTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents StartTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents StartTerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BlockButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BlockedPanel As System.Windows.Forms.Panel
    Friend WithEvents BlockedAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BlockedCountLabel As System.Windows.Forms.Label
    Friend WithEvents BlockedCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FindClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CodCliente As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents NombreCliente As System.Windows.Forms.Label
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents AllClientsButton As CapaUtil.TellaNoBotonClick
End Class
