<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashDrawerTestForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InfoDinero", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ValorMoneda")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescripMoneda")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenUds")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlmacenValor")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StackUds")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StackValor")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FondoCaja")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMinimo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlarmaMaximo")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MoneyInfoDataSet = New CapaDatos.DsInfoDinero()
        Me.MoneyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MoneyGrid = New CapaUtil.TellaNoGrid()
        Me.BackgroundPanel = New CapaUtil.TellaNoPanelDegradado()
        Me.DrawerErrorLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.DrawerWarningLabel = New CapaUtil.TellaNoLabelParpadeo()
        Me.ResetCountersButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReloadCoinsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChangeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmptyStackerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectCashBoxFundButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AccountingButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CashInButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectAmountButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StackerLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PayAmountButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StackerCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.ResetButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.WarehouseLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.WarehouseCaptionLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackOfficeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        CType(Me.MoneyInfoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackgroundPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ExitButton)
        Me.PanelPpal.Controls.Add(Me.BackOfficeButton)
        Me.PanelPpal.Controls.Add(Me.MoneyGrid)
        Me.PanelPpal.Controls.Add(Me.BackgroundPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(913, 551)
        '
        'MoneyInfoDataSet
        '
        Me.MoneyInfoDataSet.DataSetName = "DsInfoDinero"
        Me.MoneyInfoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MoneyBindingSource
        '
        Me.MoneyBindingSource.DataMember = "InfoDinero"
        Me.MoneyBindingSource.DataSource = Me.MoneyInfoDataSet
        '
        'MoneyGrid
        '
        Me.MoneyGrid.ArribaAbajo = False
        Me.MoneyGrid.AsignarLayoutEdicion = False
        Me.MoneyGrid.AsignarLayoutLectura = False
        Me.MoneyGrid.BloquearEdicion = False
        Me.MoneyGrid.DataSource = Me.MoneyBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.MoneyGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.MoneyGrid.Location = New System.Drawing.Point(17, 16)
        Me.MoneyGrid.Name = "UG"
        Me.MoneyGrid.Size = New System.Drawing.Size(672, 324)
        Me.MoneyGrid.TabIndex = 188
        '
        'BackgroundPanel
        '
        Me.BackgroundPanel.ColorBorde = System.Drawing.Color.FromArgb(200, 200, 200)
        Me.BackgroundPanel.ColorDegradado1 = System.Drawing.Color.White
        Me.BackgroundPanel.ColorDegradado2 = System.Drawing.Color.White
        Me.BackgroundPanel.Controls.Add(Me.DrawerErrorLabel)
        Me.BackgroundPanel.Controls.Add(Me.DrawerWarningLabel)
        Me.BackgroundPanel.Controls.Add(Me.ResetCountersButton)
        Me.BackgroundPanel.Controls.Add(Me.ReloadCoinsButton)
        Me.BackgroundPanel.Controls.Add(Me.ChangeButton)
        Me.BackgroundPanel.Controls.Add(Me.EmptyStackerButton)
        Me.BackgroundPanel.Controls.Add(Me.CollectCashBoxFundButton)
        Me.BackgroundPanel.Controls.Add(Me.AccountingButton)
        Me.BackgroundPanel.Controls.Add(Me.CollectAllButton)
        Me.BackgroundPanel.Controls.Add(Me.CashInButton)
        Me.BackgroundPanel.Controls.Add(Me.CollectAmountButton)
        Me.BackgroundPanel.Controls.Add(Me.StackerLabel)
        Me.BackgroundPanel.Controls.Add(Me.PayAmountButton)
        Me.BackgroundPanel.Controls.Add(Me.StackerCaptionLabel)
        Me.BackgroundPanel.Controls.Add(Me.TotalCaptionLabel)
        Me.BackgroundPanel.Controls.Add(Me.ResetButton)
        Me.BackgroundPanel.Controls.Add(Me.ClearButton)
        Me.BackgroundPanel.Controls.Add(Me.WarehouseLabel)
        Me.BackgroundPanel.Controls.Add(Me.TotalLabel)
        Me.BackgroundPanel.Controls.Add(Me.WarehouseCaptionLabel)
        Me.BackgroundPanel.Location = New System.Drawing.Point(6, 5)
        Me.BackgroundPanel.Name = "PanelFondo"
        Me.BackgroundPanel.Size = New System.Drawing.Size(901, 541)
        Me.BackgroundPanel.TabIndex = 202
        Me.BackgroundPanel.TamanyoBorde = 2
        '
        'DrawerErrorLabel
        '
        Me.DrawerErrorLabel.Activo = False
        Me.DrawerErrorLabel.BackColor = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor1 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.BackColor2 = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.DrawerErrorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerErrorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerErrorLabel.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.DrawerErrorLabel.ForeColor1 = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.DrawerErrorLabel.ForeColor2 = System.Drawing.Color.DarkRed
        Me.DrawerErrorLabel.Intervalo = 500.0R
        Me.DrawerErrorLabel.Location = New System.Drawing.Point(626, 354)
        Me.DrawerErrorLabel.Name = "LblErrorCajon"
        Me.DrawerErrorLabel.Size = New System.Drawing.Size(262, 46)
        Me.DrawerErrorLabel.TabIndex = 184
        Me.DrawerErrorLabel.Text = "¡ERROR DEL CAJÓN!" & vbCrLf & "(pulse encima para verlo)"
        Me.DrawerErrorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerErrorLabel.Visible = False
        '
        'DrawerWarningLabel
        '
        Me.DrawerWarningLabel.Activo = False
        Me.DrawerWarningLabel.BackColor = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor1 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.BackColor2 = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.DrawerWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DrawerWarningLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerWarningLabel.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.DrawerWarningLabel.ForeColor1 = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.DrawerWarningLabel.ForeColor2 = System.Drawing.Color.SteelBlue
        Me.DrawerWarningLabel.Intervalo = 500.0R
        Me.DrawerWarningLabel.Location = New System.Drawing.Point(626, 405)
        Me.DrawerWarningLabel.Name = "LblAvisoCajon"
        Me.DrawerWarningLabel.Size = New System.Drawing.Size(263, 46)
        Me.DrawerWarningLabel.TabIndex = 183
        Me.DrawerWarningLabel.Text = "¡AVISO DEL CAJÓN!" & vbCrLf & "(pulse encima para verlo)"
        Me.DrawerWarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerWarningLabel.Visible = False
        '
        'ResetCountersButton
        '
        Me.ResetCountersButton.Appearance = Appearance1
        Me.ResetCountersButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetCountersButton.ConHover = True
        Me.ResetCountersButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetCountersButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ResetCountersButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCountersButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetCountersButton.Image = Nothing
        Me.ResetCountersButton.Location = New System.Drawing.Point(12, 419)
        Me.ResetCountersButton.Name = "cmdContadoresCero"
        Me.ResetCountersButton.PressedAppearance = Appearance1
        Me.ResetCountersButton.Size = New System.Drawing.Size(197, 35)
        Me.ResetCountersButton.TabIndex = 202
        Me.ResetCountersButton.Text = "CONTADORES A CERO"
        Me.ResetCountersButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetCountersButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReloadCoinsButton
        '
        Me.ReloadCoinsButton.Appearance = Appearance2
        Me.ReloadCoinsButton.BackColor = System.Drawing.Color.Transparent
        Me.ReloadCoinsButton.ConHover = True
        Me.ReloadCoinsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReloadCoinsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ReloadCoinsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReloadCoinsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReloadCoinsButton.Image = Nothing
        Me.ReloadCoinsButton.Location = New System.Drawing.Point(12, 459)
        Me.ReloadCoinsButton.Name = "cmdRecargarCentimos"
        Me.ReloadCoinsButton.PressedAppearance = Appearance2
        Me.ReloadCoinsButton.Size = New System.Drawing.Size(197, 35)
        Me.ReloadCoinsButton.TabIndex = 201
        Me.ReloadCoinsButton.Text = "RECARGA INTERNA"
        Me.ReloadCoinsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReloadCoinsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ChangeButton
        '
        Me.ChangeButton.Appearance = Appearance3
        Me.ChangeButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeButton.ConHover = True
        Me.ChangeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ChangeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ChangeButton.Image = Nothing
        Me.ChangeButton.Location = New System.Drawing.Point(216, 459)
        Me.ChangeButton.Name = "cmdCambio"
        Me.ChangeButton.PressedAppearance = Appearance3
        Me.ChangeButton.Size = New System.Drawing.Size(197, 35)
        Me.ChangeButton.TabIndex = 185
        Me.ChangeButton.Text = "CAMBIO"
        Me.ChangeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EmptyStackerButton
        '
        Me.EmptyStackerButton.Appearance = Appearance4
        Me.EmptyStackerButton.BackColor = System.Drawing.Color.Transparent
        Me.EmptyStackerButton.ConHover = True
        Me.EmptyStackerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmptyStackerButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.EmptyStackerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmptyStackerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.EmptyStackerButton.Image = Nothing
        Me.EmptyStackerButton.Location = New System.Drawing.Point(421, 419)
        Me.EmptyStackerButton.Name = "cmdVaciarStacker"
        Me.EmptyStackerButton.PressedAppearance = Appearance4
        Me.EmptyStackerButton.Size = New System.Drawing.Size(197, 35)
        Me.EmptyStackerButton.TabIndex = 199
        Me.EmptyStackerButton.Text = "VACIAR SOBRANTE"
        Me.EmptyStackerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmptyStackerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectCashBoxFundButton
        '
        Me.CollectCashBoxFundButton.Appearance = Appearance5
        Me.CollectCashBoxFundButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectCashBoxFundButton.ConHover = True
        Me.CollectCashBoxFundButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectCashBoxFundButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CollectCashBoxFundButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectCashBoxFundButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CollectCashBoxFundButton.Image = Nothing
        Me.CollectCashBoxFundButton.Location = New System.Drawing.Point(421, 341)
        Me.CollectCashBoxFundButton.Name = "cmdRecaudarFondoCaja"
        Me.CollectCashBoxFundButton.PressedAppearance = Appearance5
        Me.CollectCashBoxFundButton.Size = New System.Drawing.Size(197, 35)
        Me.CollectCashBoxFundButton.TabIndex = 200
        Me.CollectCashBoxFundButton.Text = "RECAUDAR A FONDO CAJA"
        Me.CollectCashBoxFundButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectCashBoxFundButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AccountingButton
        '
        Me.AccountingButton.Appearance = Appearance6
        Me.AccountingButton.BackColor = System.Drawing.Color.Transparent
        Me.AccountingButton.ConHover = True
        Me.AccountingButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AccountingButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.AccountingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountingButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AccountingButton.Image = Nothing
        Me.AccountingButton.Location = New System.Drawing.Point(421, 459)
        Me.AccountingButton.Name = "cmdContabilidad"
        Me.AccountingButton.PressedAppearance = Appearance6
        Me.AccountingButton.Size = New System.Drawing.Size(197, 35)
        Me.AccountingButton.TabIndex = 0
        Me.AccountingButton.Text = "CONTABILIDAD"
        Me.AccountingButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AccountingButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectAllButton
        '
        Me.CollectAllButton.Appearance = Appearance7
        Me.CollectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectAllButton.ConHover = True
        Me.CollectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CollectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CollectAllButton.Image = Nothing
        Me.CollectAllButton.Location = New System.Drawing.Point(421, 380)
        Me.CollectAllButton.Name = "cmdRecaudarTodo"
        Me.CollectAllButton.PressedAppearance = Appearance7
        Me.CollectAllButton.Size = New System.Drawing.Size(197, 35)
        Me.CollectAllButton.TabIndex = 198
        Me.CollectAllButton.Text = "RECAUDAR TODO"
        Me.CollectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CashInButton
        '
        Me.CashInButton.Appearance = Appearance8
        Me.CashInButton.BackColor = System.Drawing.Color.Transparent
        Me.CashInButton.ConHover = True
        Me.CashInButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CashInButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CashInButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashInButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CashInButton.Image = Nothing
        Me.CashInButton.Location = New System.Drawing.Point(216, 341)
        Me.CashInButton.Name = "cmdEntradaDinero"
        Me.CashInButton.PressedAppearance = Appearance8
        Me.CashInButton.Size = New System.Drawing.Size(197, 35)
        Me.CashInButton.TabIndex = 190
        Me.CashInButton.Text = "ENTRADA DINERO"
        Me.CashInButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CashInButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectAmountButton
        '
        Me.CollectAmountButton.Appearance = Appearance9
        Me.CollectAmountButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectAmountButton.ConHover = True
        Me.CollectAmountButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectAmountButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CollectAmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectAmountButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CollectAmountButton.Image = Nothing
        Me.CollectAmountButton.Location = New System.Drawing.Point(216, 380)
        Me.CollectAmountButton.Name = "cmdCobrarCantidad"
        Me.CollectAmountButton.PressedAppearance = Appearance9
        Me.CollectAmountButton.Size = New System.Drawing.Size(197, 35)
        Me.CollectAmountButton.TabIndex = 197
        Me.CollectAmountButton.Text = "COBRAR CANTIDAD"
        Me.CollectAmountButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectAmountButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'StackerLabel
        '
        Me.StackerLabel.BackColor = System.Drawing.Color.LightBlue
        Me.StackerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StackerLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StackerLabel.Location = New System.Drawing.Point(719, 216)
        Me.StackerLabel.Name = "lblStacker"
        Me.StackerLabel.Size = New System.Drawing.Size(137, 44)
        Me.StackerLabel.TabIndex = 196
        Me.StackerLabel.Text = "88888,00 €"
        Me.StackerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StackerLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.StackerLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.StackerLabel.VerFechaLimite = New Date(0L)
        Me.StackerLabel.VerMoneda = True
        '
        'PayAmountButton
        '
        Me.PayAmountButton.Appearance = Appearance10
        Me.PayAmountButton.BackColor = System.Drawing.Color.Transparent
        Me.PayAmountButton.ConHover = True
        Me.PayAmountButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PayAmountButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.PayAmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayAmountButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PayAmountButton.Image = Nothing
        Me.PayAmountButton.Location = New System.Drawing.Point(216, 419)
        Me.PayAmountButton.Name = "cmdPagarCantidad"
        Me.PayAmountButton.PressedAppearance = Appearance10
        Me.PayAmountButton.Size = New System.Drawing.Size(197, 35)
        Me.PayAmountButton.TabIndex = 189
        Me.PayAmountButton.Text = "PAGAR CANTIDAD"
        Me.PayAmountButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PayAmountButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'StackerCaptionLabel
        '
        Me.StackerCaptionLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.StackerCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StackerCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StackerCaptionLabel.Location = New System.Drawing.Point(719, 181)
        Me.StackerCaptionLabel.Name = "Label4"
        Me.StackerCaptionLabel.Size = New System.Drawing.Size(137, 36)
        Me.StackerCaptionLabel.TabIndex = 195
        Me.StackerCaptionLabel.Text = "SOBRANTE"
        Me.StackerCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalCaptionLabel
        '
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TotalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(719, 11)
        Me.TotalCaptionLabel.Name = "Label3"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(137, 36)
        Me.TotalCaptionLabel.TabIndex = 191
        Me.TotalCaptionLabel.Text = "TOTAL"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResetButton
        '
        Me.ResetButton.Appearance = Appearance11
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.ConHover = True
        Me.ResetButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetButton.Image = Nothing
        Me.ResetButton.Location = New System.Drawing.Point(12, 341)
        Me.ResetButton.Name = "cmdReset"
        Me.ResetButton.PressedAppearance = Appearance11
        Me.ResetButton.Size = New System.Drawing.Size(197, 35)
        Me.ResetButton.TabIndex = 186
        Me.ResetButton.Text = "REINICIAR"
        Me.ResetButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance12
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(12, 380)
        Me.ClearButton.Name = "cmdLimpiar"
        Me.ClearButton.PressedAppearance = Appearance12
        Me.ClearButton.Size = New System.Drawing.Size(197, 35)
        Me.ClearButton.TabIndex = 187
        Me.ClearButton.Text = "LIMPIAR"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'WarehouseLabel
        '
        Me.WarehouseLabel.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.WarehouseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseLabel.Location = New System.Drawing.Point(720, 131)
        Me.WarehouseLabel.Name = "lblAlmacen"
        Me.WarehouseLabel.Size = New System.Drawing.Size(137, 44)
        Me.WarehouseLabel.TabIndex = 194
        Me.WarehouseLabel.Text = "88888,00 €"
        Me.WarehouseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WarehouseLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.WarehouseLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.WarehouseLabel.VerFechaLimite = New Date(0L)
        Me.WarehouseLabel.VerMoneda = True
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.Location = New System.Drawing.Point(719, 46)
        Me.TotalLabel.Name = "LblTotal"
        Me.TotalLabel.Size = New System.Drawing.Size(137, 44)
        Me.TotalLabel.TabIndex = 192
        Me.TotalLabel.Text = "88888,00 €"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalLabel.Value = New Decimal(New Integer() {8888800, 0, 0, 131072})
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(0L)
        Me.TotalLabel.VerMoneda = True
        '
        'WarehouseCaptionLabel
        '
        Me.WarehouseCaptionLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.WarehouseCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarehouseCaptionLabel.Location = New System.Drawing.Point(720, 96)
        Me.WarehouseCaptionLabel.Name = "Label2"
        Me.WarehouseCaptionLabel.Size = New System.Drawing.Size(137, 36)
        Me.WarehouseCaptionLabel.TabIndex = 193
        Me.WarehouseCaptionLabel.Text = "ALMACÉN"
        Me.WarehouseCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance13
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(661, 484)
        Me.ExitButton.Name = "BtnAceptar"
        Me.ExitButton.PressedAppearance = Appearance13
        Me.ExitButton.Size = New System.Drawing.Size(233, 52)
        Me.ExitButton.TabIndex = 182
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BackOfficeButton
        '
        Me.BackOfficeButton.Appearance = Appearance14
        Me.BackOfficeButton.BackColor = System.Drawing.Color.Transparent
        Me.BackOfficeButton.ConHover = True
        Me.BackOfficeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackOfficeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.BackOfficeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackOfficeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BackOfficeButton.Image = Nothing
        Me.BackOfficeButton.Location = New System.Drawing.Point(221, 505)
        Me.BackOfficeButton.Name = "cmdBackOffice"
        Me.BackOfficeButton.PressedAppearance = Appearance14
        Me.BackOfficeButton.Size = New System.Drawing.Size(197, 35)
        Me.BackOfficeButton.TabIndex = 203
        Me.BackOfficeButton.Text = "BACKOFFICE"
        Me.BackOfficeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackOfficeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CashDrawerTestForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 551)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCajonAutomaticoUtilsPrueba"
        Me.Text = "UTILIDADES DE PRUEBA DEL CAJÓN AUTOMÁTICO"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.MoneyInfoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoneyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackgroundPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerErrorLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents DrawerWarningLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents ResetButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoneyInfoDataSet As CapaDatos.DsInfoDinero
    Friend WithEvents MoneyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MoneyGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PayAmountButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CashInButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents WarehouseLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents WarehouseCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents StackerLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StackerCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CollectAmountButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CollectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmptyStackerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CollectCashBoxFundButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReloadCoinsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackgroundPanel As CapaUtil.TellaNoPanelDegradado
    Friend WithEvents AccountingButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChangeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResetCountersButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackOfficeButton As CapaUtil.TellaNoBotonSinFoco
End Class
