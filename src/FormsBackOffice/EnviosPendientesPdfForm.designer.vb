<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EnviosPendientesPdfForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendEmailButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ManagementCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SelectAllManagementButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearManagementButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SelectAllDismatchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearDismatchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DismatchCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SelectAllDisdrvButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearDisdrvButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DisdrvCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ParametersPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ParamCodePanel As System.Windows.Forms.Panel
    Friend WithEvents ProfileCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfileCodeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AllShipmentsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LoadDataButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartTerminalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndTerminalTitleLabel As System.Windows.Forms.Label
    Friend WithEvents EndTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndTerminalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShipmentTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ShipmentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PendingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PendingDataSet As CapaDatos_Comunicaciones.DsEnviosPendientesPDF
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeselectAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShipmentsLoadedLabel As System.Windows.Forms.Label
    Friend WithEvents ShipmentsLoadedValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MessageTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DeleteShipmentButton As CapaUtil.TellaNoBotonClick


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EnviosPendientesPDF", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEnvio")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Email_Cliente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Asunto")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RutaFichero")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_EnviosPendientesPDF_Lineas_EnviosPendientesPDF")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tipo", 0)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_EnviosPendientesPDF_Lineas_EnviosPendientesPDF", 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEnvio")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fichero_Adjunto")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.ShipmentsLoadedLabel = New System.Windows.Forms.Label()
        Me.ShipmentsLoadedValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SendEmailButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManagementCheckList = New System.Windows.Forms.CheckedListBox()
        Me.SelectAllManagementButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearManagementButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllDismatchButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearDismatchButton = New CapaUtil.TellaNoBotonClick()
        Me.DismatchCheckList = New System.Windows.Forms.CheckedListBox()
        Me.SelectAllDisdrvButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearDisdrvButton = New CapaUtil.TellaNoBotonClick()
        Me.DisdrvCheckList = New System.Windows.Forms.CheckedListBox()
        Me.ParametersPanel = New System.Windows.Forms.Panel()
        Me.MessageTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShipmentsGrid = New CapaUtil.TellaNoGrid()
        Me.PendingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PendingDataSet = New CapaDatos_Comunicaciones.DsEnviosPendientesPDF()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.DeselectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonClick()
        Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ParamCodePanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AllShipmentsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.LoadDataButton = New CapaUtil.TellaNoBotonClick()
        Me.StartTerminalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndTerminalTitleLabel = New System.Windows.Forms.Label()
        Me.EndTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.EndTerminalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.DescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProfileCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.ProfileCodeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShipmentTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.DeleteShipmentButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParametersPanel.SuspendLayout()
        CType(Me.MessageTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.ParamCodePanel.SuspendLayout()
        CType(Me.ShipmentTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SendEmailButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ShipmentTypeOption)
        Me.PanelPie.Location = New System.Drawing.Point(0, 610)
        Me.PanelPie.Size = New System.Drawing.Size(899, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ParamCodePanel)
        Me.PanelPpal.Controls.Add(Me.ParametersPanel)
        Me.PanelPpal.Controls.Add(Me.BottomPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(899, 679)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ParametersPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ParamCodePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ShipmentsLoadedLabel
        '
        Me.ShipmentsLoadedLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ShipmentsLoadedLabel.ForeColor = System.Drawing.Color.Black
        Me.ShipmentsLoadedLabel.Location = New System.Drawing.Point(510, 119)
        Me.ShipmentsLoadedLabel.Name = "Label7"
        Me.ShipmentsLoadedLabel.Size = New System.Drawing.Size(103, 23)
        Me.ShipmentsLoadedLabel.TabIndex = 116
        Me.ShipmentsLoadedLabel.Text = "Envíos cargados"
        Me.ShipmentsLoadedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShipmentsLoadedValueLabel
        '
        Me.ShipmentsLoadedValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ShipmentsLoadedValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShipmentsLoadedValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipmentsLoadedValueLabel.Location = New System.Drawing.Point(619, 119)
        Me.ShipmentsLoadedValueLabel.Name = "lb_envioscargados"
        Me.ShipmentsLoadedValueLabel.Size = New System.Drawing.Size(95, 23)
        Me.ShipmentsLoadedValueLabel.TabIndex = 117
        Me.ShipmentsLoadedValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShipmentsLoadedValueLabel.Value = Nothing
        Me.ShipmentsLoadedValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance1
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(18, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance1
        Me.ExitButton.Size = New System.Drawing.Size(99, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(123, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(99, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SendEmailButton
        '
        Me.SendEmailButton.Appearance = Appearance3
        Me.SendEmailButton.BackColor = System.Drawing.Color.Transparent
        Me.SendEmailButton.ConHover = True
        Me.SendEmailButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SendEmailButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmailButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SendEmailButton.Image = Nothing
        Me.SendEmailButton.Location = New System.Drawing.Point(711, 13)
        Me.SendEmailButton.Name = "btn_enviar"
        Me.SendEmailButton.PressedAppearance = Appearance3
        Me.SendEmailButton.Size = New System.Drawing.Size(179, 40)
        Me.SendEmailButton.TabIndex = 6
        Me.SendEmailButton.Text = "ENVIAR E-MAIL"
        Me.SendEmailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SendEmailButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ManagementCheckList
        '
        Me.ManagementCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ManagementCheckList.CheckOnClick = True
        Me.ManagementCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementCheckList.FormattingEnabled = True
        Me.ManagementCheckList.Items.AddRange(New Object() {"Agencias de Transporte", "Marcas", "Medios de Cobro", "Representantes", "Series", "Tarifas", "Tipos de Artículos", "Tipos de Clientes", "Tipos de Remesas", "Zonas", "Zonas de Facturación"})
        Me.ManagementCheckList.Location = New System.Drawing.Point(6, 19)
        Me.ManagementCheckList.Name = "chk_gestion"
        Me.ManagementCheckList.Size = New System.Drawing.Size(170, 192)
        Me.ManagementCheckList.TabIndex = 11
        '
        'SelectAllManagementButton
        '
        Me.SelectAllManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllManagementButton.CausesValidation = False
        Me.SelectAllManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllManagementButton.Location = New System.Drawing.Point(126, 197)
        Me.SelectAllManagementButton.Name = "btn_todogest"
        Me.SelectAllManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllManagementButton.TabIndex = 60
        Me.SelectAllManagementButton.TabStop = False
        Me.SelectAllManagementButton.Tag = "2"
        Me.SelectAllManagementButton.UseVisualStyleBackColor = True
        '
        'ClearManagementButton
        '
        Me.ClearManagementButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearManagementButton.CausesValidation = False
        Me.ClearManagementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearManagementButton.Location = New System.Drawing.Point(167, 197)
        Me.ClearManagementButton.Name = "btn_ningungest"
        Me.ClearManagementButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearManagementButton.TabIndex = 61
        Me.ClearManagementButton.TabStop = False
        Me.ClearManagementButton.Tag = "2"
        Me.ClearManagementButton.UseVisualStyleBackColor = True
        '
        'SelectAllDismatchButton
        '
        Me.SelectAllDismatchButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllDismatchButton.CausesValidation = False
        Me.SelectAllDismatchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllDismatchButton.Location = New System.Drawing.Point(79, 197)
        Me.SelectAllDismatchButton.Name = "btn_tododismatgest"
        Me.SelectAllDismatchButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllDismatchButton.TabIndex = 62
        Me.SelectAllDismatchButton.TabStop = False
        Me.SelectAllDismatchButton.Tag = "2"
        Me.SelectAllDismatchButton.UseVisualStyleBackColor = True
        '
        'ClearDismatchButton
        '
        Me.ClearDismatchButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearDismatchButton.CausesValidation = False
        Me.ClearDismatchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDismatchButton.Location = New System.Drawing.Point(120, 197)
        Me.ClearDismatchButton.Name = "btn_ningundismatgest"
        Me.ClearDismatchButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearDismatchButton.TabIndex = 63
        Me.ClearDismatchButton.TabStop = False
        Me.ClearDismatchButton.Tag = "2"
        Me.ClearDismatchButton.UseVisualStyleBackColor = True
        '
        'DismatchCheckList
        '
        Me.DismatchCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DismatchCheckList.CheckOnClick = True
        Me.DismatchCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DismatchCheckList.FormattingEnabled = True
        Me.DismatchCheckList.Items.AddRange(New Object() {"Vales"})
        Me.DismatchCheckList.Location = New System.Drawing.Point(6, 19)
        Me.DismatchCheckList.Name = "chk_dismatgest"
        Me.DismatchCheckList.Size = New System.Drawing.Size(149, 128)
        Me.DismatchCheckList.TabIndex = 64
        '
        'SelectAllDisdrvButton
        '
        Me.SelectAllDisdrvButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllDisdrvButton.CausesValidation = False
        Me.SelectAllDisdrvButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllDisdrvButton.Location = New System.Drawing.Point(78, 197)
        Me.SelectAllDisdrvButton.Name = "btn_tododisdrvgest"
        Me.SelectAllDisdrvButton.Size = New System.Drawing.Size(35, 32)
        Me.SelectAllDisdrvButton.TabIndex = 62
        Me.SelectAllDisdrvButton.TabStop = False
        Me.SelectAllDisdrvButton.Tag = "2"
        Me.SelectAllDisdrvButton.UseVisualStyleBackColor = True
        '
        'ClearDisdrvButton
        '
        Me.ClearDisdrvButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearDisdrvButton.CausesValidation = False
        Me.ClearDisdrvButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDisdrvButton.Location = New System.Drawing.Point(119, 197)
        Me.ClearDisdrvButton.Name = "btn_ningundisdrvgest"
        Me.ClearDisdrvButton.Size = New System.Drawing.Size(35, 32)
        Me.ClearDisdrvButton.TabIndex = 63
        Me.ClearDisdrvButton.TabStop = False
        Me.ClearDisdrvButton.Tag = "2"
        Me.ClearDisdrvButton.UseVisualStyleBackColor = True
        '
        'DisdrvCheckList
        '
        Me.DisdrvCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DisdrvCheckList.CheckOnClick = True
        Me.DisdrvCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisdrvCheckList.FormattingEnabled = True
        Me.DisdrvCheckList.Items.AddRange(New Object() {"Pedidos de Venta", "Albaranes de Venta", "Facturas de Venta", "Presupuestos", "Recibos", "Vales"})
        Me.DisdrvCheckList.Location = New System.Drawing.Point(6, 19)
        Me.DisdrvCheckList.Name = "chk_disdrvgest"
        Me.DisdrvCheckList.Size = New System.Drawing.Size(149, 128)
        Me.DisdrvCheckList.TabIndex = 65
        '
        'ParametersPanel
        '
        Me.ParametersPanel.BackColor = System.Drawing.Color.White
        Me.ParametersPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParametersPanel.Controls.Add(Me.MessageTextBox)
        Me.ParametersPanel.Controls.Add(Me.Label1)
        Me.ParametersPanel.Controls.Add(Me.ShipmentsGrid)
        Me.ParametersPanel.Location = New System.Drawing.Point(5, 175)
        Me.ParametersPanel.Name = "gp_parametros"
        Me.ParametersPanel.Size = New System.Drawing.Size(886, 385)
        Me.ParametersPanel.TabIndex = 88
        '
        'MessageTextBox
        '
        Me.MessageTextBox.AcceptsReturn = True
        Me.MessageTextBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MessageTextBox.Location = New System.Drawing.Point(76, 292)
        Me.MessageTextBox.Multiline = True
        Me.MessageTextBox.Name = "txt_mensaje"
        Me.MessageTextBox.Size = New System.Drawing.Size(796, 78)
        Me.MessageTextBox.TabIndex = 112
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 290)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Mensaje"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShipmentsGrid
        '
        Me.ShipmentsGrid.ArribaAbajo = False
        Me.ShipmentsGrid.AsignarLayoutEdicion = False
        Me.ShipmentsGrid.AsignarLayoutLectura = True
        Me.ShipmentsGrid.BloquearEdicion = False
        Me.ShipmentsGrid.DataSource = Me.PendingBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 128
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 95
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 124
        UltraGridColumn4.Header.Caption = "Email Destinatario"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 137
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Width = 137
        UltraGridColumn6.Header.Caption = "Ruta Fichero"
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Width = 137
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.Caption = "Tipo Documento"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 96
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.ShipmentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ShipmentsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ShipmentsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.BackColor2 = System.Drawing.Color.SlateGray
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ShipmentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.ShipmentsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ShipmentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.ShipmentsGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Me.ShipmentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Me.ShipmentsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance8.BackColor = System.Drawing.Color.SlateGray
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Me.ShipmentsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance8
        Me.ShipmentsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShipmentsGrid.Location = New System.Drawing.Point(6, 10)
        Me.ShipmentsGrid.Name = "ug_envios"
        Me.ShipmentsGrid.Size = New System.Drawing.Size(875, 270)
        Me.ShipmentsGrid.TabIndex = 0
        '
        'PendingBindingSource
        '
        Me.PendingBindingSource.DataMember = "EnviosPendientesPDF"
        Me.PendingBindingSource.DataSource = Me.PendingDataSet
        '
        'PendingDataSet
        '
        Me.PendingDataSet.DataSetName = "DsEnviosPendientesPDF"
        Me.PendingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.White
        Me.BottomPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomPanel.Controls.Add(Me.DeleteShipmentButton)
        Me.BottomPanel.Controls.Add(Me.DeselectAllButton)
        Me.BottomPanel.Controls.Add(Me.SelectAllButton)
        Me.BottomPanel.Controls.Add(Me.ProcessingLabel)
        Me.BottomPanel.Location = New System.Drawing.Point(5, 564)
        Me.BottomPanel.Name = "Panel4"
        Me.BottomPanel.Size = New System.Drawing.Size(886, 41)
        Me.BottomPanel.TabIndex = 91
        '
        'DeselectAllButton
        '
        Me.DeselectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeselectAllButton.CausesValidation = False
        Me.DeselectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeselectAllButton.Location = New System.Drawing.Point(3, 6)
        Me.DeselectAllButton.Name = "btn_deseleccionar"
        Me.DeselectAllButton.Size = New System.Drawing.Size(172, 27)
        Me.DeselectAllButton.TabIndex = 68
        Me.DeselectAllButton.TabStop = False
        Me.DeselectAllButton.Text = "DESELECCIONAR TODOS"
        Me.DeselectAllButton.UseVisualStyleBackColor = True
        '
        'SelectAllButton
        '
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.CausesValidation = False
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Location = New System.Drawing.Point(706, 6)
        Me.SelectAllButton.Name = "btn_seleccionar"
        Me.SelectAllButton.Size = New System.Drawing.Size(172, 27)
        Me.SelectAllButton.TabIndex = 8
        Me.SelectAllButton.TabStop = False
        Me.SelectAllButton.Text = "SELECCIONAR TODOS"
        Me.SelectAllButton.UseVisualStyleBackColor = True
        '
        'ProcessingLabel
        '
        Appearance9.BackColor = System.Drawing.Color.Black
        Appearance9.BackColor2 = System.Drawing.Color.Black
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Appearance9.BorderColor3DBase = System.Drawing.Color.Red
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 12.0!
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance9.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessingLabel.Appearance = Appearance9
        Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ProcessingLabel.Location = New System.Drawing.Point(3, 6)
        Me.ProcessingLabel.Name = "lbl_procesando"
        Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessingLabel.Size = New System.Drawing.Size(875, 27)
        Me.ProcessingLabel.TabIndex = 67
        Me.ProcessingLabel.Text = "Procesando Datos..."
        '
        'ParamCodePanel
        '
        Me.ParamCodePanel.BackColor = System.Drawing.Color.White
        Me.ParamCodePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParamCodePanel.Controls.Add(Me.ShipmentsLoadedLabel)
        Me.ParamCodePanel.Controls.Add(Me.ShipmentsLoadedValueLabel)
        Me.ParamCodePanel.Controls.Add(Me.Label3)
        Me.ParamCodePanel.Controls.Add(Me.AllShipmentsCheck)
        Me.ParamCodePanel.Controls.Add(Me.LoadDataButton)
        Me.ParamCodePanel.Controls.Add(Me.StartTerminalLabel)
        Me.ParamCodePanel.Controls.Add(Me.Label2)
        Me.ParamCodePanel.Controls.Add(Me.EndTerminalTitleLabel)
        Me.ParamCodePanel.Controls.Add(Me.EndTerminalButton)
        Me.ParamCodePanel.Controls.Add(Me.EndTerminalValueLabel)
        Me.ParamCodePanel.Controls.Add(Me.StartTerminalButton)
        Me.ParamCodePanel.Controls.Add(Me.StartDateValueLabel)
        Me.ParamCodePanel.Controls.Add(Me.StartDateLabel)
        Me.ParamCodePanel.Controls.Add(Me.EndDateLabel)
        Me.ParamCodePanel.Controls.Add(Me.EndDateButton)
        Me.ParamCodePanel.Controls.Add(Me.EndDateValueLabel)
        Me.ParamCodePanel.Controls.Add(Me.StartDateButton)
        Me.ParamCodePanel.Controls.Add(Me.DescriptionLabel)
        Me.ParamCodePanel.Controls.Add(Me.Label5)
        Me.ParamCodePanel.Controls.Add(Me.ProfileCodeButton)
        Me.ParamCodePanel.Controls.Add(Me.ProfileCodeLabel)
        Me.ParamCodePanel.Controls.Add(Me.Label4)
        Me.ParamCodePanel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ParamCodePanel.Location = New System.Drawing.Point(5, 12)
        Me.ParamCodePanel.Name = "gp_paramcod"
        Me.ParamCodePanel.Size = New System.Drawing.Size(886, 157)
        Me.ParamCodePanel.TabIndex = 92
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(884, 20)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Parámetros del Envío"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AllShipmentsCheck
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AllShipmentsCheck.Appearance = Appearance10
        Me.AllShipmentsCheck.BackColor = System.Drawing.Color.Transparent
        Me.AllShipmentsCheck.BitArray = CType(1, Long)
        Me.AllShipmentsCheck.BitAsociado = CType(0, Long)
        Me.AllShipmentsCheck.BloquearEdicion = False
        Me.AllShipmentsCheck.Checked = True
        Me.AllShipmentsCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AllShipmentsCheck.Location = New System.Drawing.Point(513, 77)
        Me.AllShipmentsCheck.Name = "chk_todo"
        Me.AllShipmentsCheck.Size = New System.Drawing.Size(359, 28)
        Me.AllShipmentsCheck.TabIndex = 116
        Me.AllShipmentsCheck.Text = "Cargar TODOS los envíos pendientes"
        '
        'LoadDataButton
        '
        Me.LoadDataButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadDataButton.CausesValidation = False
        Me.LoadDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDataButton.Location = New System.Drawing.Point(720, 111)
        Me.LoadDataButton.Name = "btn_cargar"
        Me.LoadDataButton.Size = New System.Drawing.Size(152, 35)
        Me.LoadDataButton.TabIndex = 8
        Me.LoadDataButton.TabStop = False
        Me.LoadDataButton.Text = "CARGAR DATOS"
        Me.LoadDataButton.UseVisualStyleBackColor = True
        '
        'StartTerminalLabel
        '
        Me.StartTerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartTerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTerminalLabel.Location = New System.Drawing.Point(117, 80)
        Me.StartTerminalLabel.Name = "lb_termini"
        Me.StartTerminalLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartTerminalLabel.TabIndex = 111
        Me.StartTerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartTerminalLabel.Value = Nothing
        Me.StartTerminalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 23)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Terminal Inicial"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndTerminalTitleLabel
        '
        Me.EndTerminalTitleLabel.Location = New System.Drawing.Point(6, 119)
        Me.EndTerminalTitleLabel.Name = "Label6"
        Me.EndTerminalTitleLabel.Size = New System.Drawing.Size(105, 23)
        Me.EndTerminalTitleLabel.TabIndex = 114
        Me.EndTerminalTitleLabel.Text = "Terminal Final"
        Me.EndTerminalTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndTerminalButton
        '
        Me.EndTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.EndTerminalButton.CausesValidation = False
        Me.EndTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalButton.Location = New System.Drawing.Point(207, 119)
        Me.EndTerminalButton.Name = "btn_termfin"
        Me.EndTerminalButton.Size = New System.Drawing.Size(46, 23)
        Me.EndTerminalButton.TabIndex = 113
        Me.EndTerminalButton.TabStop = False
        Me.EndTerminalButton.Tag = "2"
        Me.EndTerminalButton.Text = ". . ."
        Me.EndTerminalButton.UseVisualStyleBackColor = True
        '
        'EndTerminalValueLabel
        '
        Me.EndTerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndTerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndTerminalValueLabel.Location = New System.Drawing.Point(117, 119)
        Me.EndTerminalValueLabel.Name = "lb_termfin"
        Me.EndTerminalValueLabel.Size = New System.Drawing.Size(84, 23)
        Me.EndTerminalValueLabel.TabIndex = 115
        Me.EndTerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndTerminalValueLabel.Value = Nothing
        Me.EndTerminalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartTerminalButton
        '
        Me.StartTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.StartTerminalButton.CausesValidation = False
        Me.StartTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalButton.Location = New System.Drawing.Point(207, 80)
        Me.StartTerminalButton.Name = "btn_termini"
        Me.StartTerminalButton.Size = New System.Drawing.Size(46, 23)
        Me.StartTerminalButton.TabIndex = 112
        Me.StartTerminalButton.TabStop = False
        Me.StartTerminalButton.Tag = "1"
        Me.StartTerminalButton.Text = ". . ."
        Me.StartTerminalButton.UseVisualStyleBackColor = True
        '
        'StartDateValueLabel
        '
        Me.StartDateValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateValueLabel.Location = New System.Drawing.Point(367, 80)
        Me.StartDateValueLabel.Name = "lb_fechaini"
        Me.StartDateValueLabel.Size = New System.Drawing.Size(84, 23)
        Me.StartDateValueLabel.TabIndex = 105
        Me.StartDateValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateValueLabel.Value = Nothing
        Me.StartDateValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Location = New System.Drawing.Point(259, 80)
        Me.StartDateLabel.Name = "lblFechaini"
        Me.StartDateLabel.Size = New System.Drawing.Size(105, 23)
        Me.StartDateLabel.TabIndex = 104
        Me.StartDateLabel.Text = "Fecha Inicial"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateLabel
        '
        Me.EndDateLabel.Location = New System.Drawing.Point(259, 119)
        Me.EndDateLabel.Name = "lbl_fechafin"
        Me.EndDateLabel.Size = New System.Drawing.Size(105, 23)
        Me.EndDateLabel.TabIndex = 108
        Me.EndDateLabel.Text = "Fecha Final"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Location = New System.Drawing.Point(457, 119)
        Me.EndDateButton.Name = "btn_fechafin"
        Me.EndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDateButton.TabIndex = 107
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Tag = "2"
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
        '
        'EndDateValueLabel
        '
        Me.EndDateValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateValueLabel.Location = New System.Drawing.Point(367, 119)
        Me.EndDateValueLabel.Name = "lb_fechafin"
        Me.EndDateValueLabel.Size = New System.Drawing.Size(84, 23)
        Me.EndDateValueLabel.TabIndex = 109
        Me.EndDateValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateValueLabel.Value = Nothing
        Me.EndDateValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Location = New System.Drawing.Point(457, 80)
        Me.StartDateButton.Name = "btn_fechaini"
        Me.StartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.StartDateButton.TabIndex = 106
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Tag = "1"
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.DescriptionLabel.cfg02_TablaLectura = Nothing
        Me.DescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.DescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.DescriptionLabel.Location = New System.Drawing.Point(367, 39)
        Me.DescriptionLabel.Name = "lb_descripcion"
        Me.DescriptionLabel.Size = New System.Drawing.Size(505, 23)
        Me.DescriptionLabel.TabIndex = 103
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionLabel.UseMnemonic = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(259, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 23)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Descripción"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfileCodeButton
        '
        Me.ProfileCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.ProfileCodeButton.CausesValidation = False
        Me.ProfileCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeButton.Location = New System.Drawing.Point(207, 39)
        Me.ProfileCodeButton.Name = "btn_codigo_perfil"
        Me.ProfileCodeButton.Size = New System.Drawing.Size(46, 23)
        Me.ProfileCodeButton.TabIndex = 101
        Me.ProfileCodeButton.TabStop = False
        Me.ProfileCodeButton.Tag = "1"
        Me.ProfileCodeButton.Text = ". . ."
        Me.ProfileCodeButton.UseVisualStyleBackColor = True
        '
        'ProfileCodeLabel
        '
        Me.ProfileCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileCodeLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileCodeLabel.cfg02_TablaLectura = Nothing
        Me.ProfileCodeLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileCodeLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileCodeLabel.Location = New System.Drawing.Point(117, 39)
        Me.ProfileCodeLabel.Name = "lbl_cod_perfil"
        Me.ProfileCodeLabel.Size = New System.Drawing.Size(84, 23)
        Me.ProfileCodeLabel.TabIndex = 100
        Me.ProfileCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileCodeLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 23)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Código"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShipmentTypeOption
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShipmentTypeOption.Appearance = Appearance11
        Me.ShipmentTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ShipmentTypeOption.BloquearEdicion = False
        Me.ShipmentTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ShipmentTypeOption.CheckedIndex = 0
        Me.ShipmentTypeOption.ItemAppearance = Appearance12
        ValueListItem1.DataValue = CType(0S, Short)
        ValueListItem1.DisplayText = "Enviar y Eliminar ficheros"
        ValueListItem2.DataValue = CType(1S, Short)
        ValueListItem2.DisplayText = "Enviar y Mantener ficheros"
        Me.ShipmentTypeOption.Items.Add(ValueListItem1)
        Me.ShipmentTypeOption.Items.Add(ValueListItem2)
        Me.ShipmentTypeOption.ItemSpacingVertical = 3
        Me.ShipmentTypeOption.Location = New System.Drawing.Point(462, 9)
        Me.ShipmentTypeOption.Name = "uopt_tipo"
        Me.ShipmentTypeOption.Size = New System.Drawing.Size(237, 49)
        Me.ShipmentTypeOption.TabIndex = 117
        Me.ShipmentTypeOption.Text = "Enviar y Eliminar ficheros"
        '
        'DeleteShipmentButton
        '
        Me.DeleteShipmentButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteShipmentButton.CausesValidation = False
        Me.DeleteShipmentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteShipmentButton.Location = New System.Drawing.Point(356, 6)
        Me.DeleteShipmentButton.Name = "btn_borrarLinea"
        Me.DeleteShipmentButton.Size = New System.Drawing.Size(172, 27)
        Me.DeleteShipmentButton.TabIndex = 69
        Me.DeleteShipmentButton.TabStop = False
        Me.DeleteShipmentButton.Text = "BORRAR ENVÍO"
        Me.DeleteShipmentButton.UseVisualStyleBackColor = True
        '
        'EnviosPendientesPdfForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 679)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormEnvioPendientesPDF"
        Me.ShowInTaskbar = False
        Me.Text = "ENVIOS PENDIENTES DE INFORMES PDF"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersPanel.ResumeLayout(False)
        Me.ParametersPanel.PerformLayout()
        CType(Me.MessageTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.ParamCodePanel.ResumeLayout(False)
        CType(Me.ShipmentTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
