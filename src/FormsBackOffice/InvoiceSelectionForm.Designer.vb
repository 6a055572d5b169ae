<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AppearanceATemp_1 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim FiltroFechas_1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim AppearanceATemp_2 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim FiltroFechas_2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim AppearanceATemp_3 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_4 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_5 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_6 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_7 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_8 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Global.Infragistics.Win.UltraWinGrid.UltraGridBand = New Global.Infragistics.Win.UltraWinGrid.UltraGridBand("VistaDocRemesasHosSEPA", -1)
        Dim UltraGridColumn1 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn3 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn4 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn6 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento")
        Dim UltraGridColumn7 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn8 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Documento")
        Dim UltraGridColumn9 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Con_Propina")
        Dim UltraGridColumn10 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Pendiente")
        Dim UltraGridColumn11 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn12 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn13 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn14 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn15 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn16 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn17 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn18 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn19 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_BIC")
        Dim UltraGridColumn20 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Estado_Recibos")
        Dim UltraGridColumn21 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_IBAM_Anterior")
        Dim UltraGridColumn22 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Cta_Corriente_Anterior")
        Dim UltraGridColumn23 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_Cambio_Cuenta")
        Dim UltraGridColumn24 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_cambio_Banco")
        Dim UltraGridColumn25 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Mandato")
        Dim UltraGridColumn26 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Fecha_Mandato")
        Dim UltraGridColumn27 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Comunicar_Ref_Mandato")
        Dim UltraGridColumn28 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Pais")
        Dim UltraGridColumn29 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_SDO")
        Dim UltraGridColumn30 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccion")
        Dim UltraGridColumn31 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente")
        Dim UltraGridColumn32 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_A_Pagar")
        Dim UltraGridColumn33 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Error")
        Dim UltraGridColumn34 As Global.Infragistics.Win.UltraWinGrid.UltraGridColumn = New Global.Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pagado")
        Dim AppearanceATemp_9 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_10 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_11 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_12 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_13 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_14 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Global.Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Global.Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim AppearanceATemp_15 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_16 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim AppearanceATemp_17 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Me.InitialClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialClientCodeLabel = New System.Windows.Forms.Label()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientNameLabel = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ShowHelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptSelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeselectAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FinalTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FinalTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalTerminalNameLabel = New System.Windows.Forms.Label()
        Me.InitialTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.InitialTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialTerminalNameLabel = New System.Windows.Forms.Label()
        Me.FinalClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalClientCodeLabel = New System.Windows.Forms.Label()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalClientNameLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonClick()
        Me.MainContentPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceDataSet = New CapaDatos.DsDocumentos()
        Me.TotalPendingLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainContentPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ShowHelpButton)
        Me.PanelPie.Controls.Add(Me.SelectAllButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptSelectionButton)
        Me.PanelPie.Controls.Add(Me.DeselectAllButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 667)
        Me.PanelPie.Size = New System.Drawing.Size(1010, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 736)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainContentPanel, 0)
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
        Me.InitialClientCodeLabel.Location = New System.Drawing.Point(26, 21)
        Me.InitialClientCodeLabel.Name = "Fecha_CaducidadLabel"
        Me.InitialClientCodeLabel.Size = New System.Drawing.Size(124, 15)
        Me.InitialClientCodeLabel.TabIndex = 23
        Me.InitialClientCodeLabel.Text = "Código Cliente Inicial"
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(254, 18)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialClientSearchButton.TabIndex = 53
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = ". . ."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = False
        '
        'InitialClientNameLabel
        '
        Me.InitialClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientNameLabel.Location = New System.Drawing.Point(303, 18)
        Me.InitialClientNameLabel.Name = "NomClienteIni"
        Me.InitialClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialClientNameLabel.TabIndex = 54
        Me.InitialClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(682, 22)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateLabel.TabIndex = 56
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        AppearanceATemp_1.BackColor = System.Drawing.Color.White
        AppearanceATemp_1.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = AppearanceATemp_1
        Me.InitialDateEditor.DataFilter = FiltroFechas_1
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateEditor.Location = New System.Drawing.Point(818, 19)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(682, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        AppearanceATemp_2.BackColor = System.Drawing.Color.White
        AppearanceATemp_2.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = AppearanceATemp_2
        Me.FinalDateEditor.DataFilter = FiltroFechas_2
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(819, 47)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 2
        '
        'ShowHelpButton
        '
        Me.ShowHelpButton.Appearance = AppearanceATemp_3
        Me.ShowHelpButton.BackColor = System.Drawing.Color.Transparent
        Me.ShowHelpButton.ConHover = True
        Me.ShowHelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ShowHelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.ShowHelpButton.Image = Nothing
        Me.ShowHelpButton.Location = New System.Drawing.Point(445, 16)
        Me.ShowHelpButton.Name = "Ayuda"
        Me.ShowHelpButton.PressedAppearance = AppearanceATemp_3
        Me.ShowHelpButton.Size = New System.Drawing.Size(154, 34)
        Me.ShowHelpButton.TabIndex = 71
        Me.ShowHelpButton.Text = "Ayuda"
        Me.ShowHelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShowHelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SelectAllButton
        '
        Me.SelectAllButton.Appearance = AppearanceATemp_4
        Me.SelectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllButton.ConHover = True
        Me.SelectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SelectAllButton.Image = Nothing
        Me.SelectAllButton.Location = New System.Drawing.Point(33, 16)
        Me.SelectAllButton.Name = "MarcarTodo"
        Me.SelectAllButton.PressedAppearance = AppearanceATemp_4
        Me.SelectAllButton.Size = New System.Drawing.Size(187, 34)
        Me.SelectAllButton.TabIndex = 69
        Me.SelectAllButton.Text = "Marcar Todo"
        Me.SelectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'AcceptSelectionButton
        '
        Me.AcceptSelectionButton.Appearance = AppearanceATemp_5
        Me.AcceptSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptSelectionButton.ConHover = True
        Me.AcceptSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.AcceptSelectionButton.Image = Nothing
        Me.AcceptSelectionButton.Location = New System.Drawing.Point(787, 16)
        Me.AcceptSelectionButton.Name = "CobrarSeleccion"
        Me.AcceptSelectionButton.PressedAppearance = AppearanceATemp_5
        Me.AcceptSelectionButton.Size = New System.Drawing.Size(188, 34)
        Me.AcceptSelectionButton.TabIndex = 70
        Me.AcceptSelectionButton.Text = "Aceptar Selección"
        Me.AcceptSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'DeselectAllButton
        '
        Me.DeselectAllButton.Appearance = AppearanceATemp_6
        Me.DeselectAllButton.BackColor = System.Drawing.Color.Transparent
        Me.DeselectAllButton.ConHover = True
        Me.DeselectAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeselectAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeselectAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.DeselectAllButton.Image = Nothing
        Me.DeselectAllButton.Location = New System.Drawing.Point(239, 16)
        Me.DeselectAllButton.Name = "DesmarcarTodo"
        Me.DeselectAllButton.PressedAppearance = AppearanceATemp_6
        Me.DeselectAllButton.Size = New System.Drawing.Size(187, 34)
        Me.DeselectAllButton.TabIndex = 68
        Me.DeselectAllButton.Text = "Desmarcar Todo"
        Me.DeselectAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeselectAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = AppearanceATemp_7
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(618, 16)
        Me.CancelButton.Name = "Funcion6"
        Me.CancelButton.PressedAppearance = AppearanceATemp_7
        Me.CancelButton.Size = New System.Drawing.Size(150, 34)
        Me.CancelButton.TabIndex = 67
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(762, 611)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Total Pendiente"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FinalTerminalEditor)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.FinalTerminalSearchButton)
        Me.Panel2.Controls.Add(Me.FinalTerminalNameLabel)
        Me.Panel2.Controls.Add(Me.InitialTerminalEditor)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.InitialTerminalSearchButton)
        Me.Panel2.Controls.Add(Me.InitialTerminalNameLabel)
        Me.Panel2.Controls.Add(Me.FinalClientCodeEditor)
        Me.Panel2.Controls.Add(Me.FinalClientCodeLabel)
        Me.Panel2.Controls.Add(Me.FinalClientSearchButton)
        Me.Panel2.Controls.Add(Me.FinalClientNameLabel)
        Me.Panel2.Controls.Add(Me.HelpButton)
        Me.Panel2.Controls.Add(Me.InitialClientCodeEditor)
        Me.Panel2.Controls.Add(Me.InitialClientCodeLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.InitialClientSearchButton)
        Me.Panel2.Controls.Add(Me.FinalDateEditor)
        Me.Panel2.Controls.Add(Me.InitialClientNameLabel)
        Me.Panel2.Controls.Add(Me.InitialDateLabel)
        Me.Panel2.Controls.Add(Me.InitialDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(10, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 165)
        Me.Panel2.TabIndex = 66
        '
        'FinalTerminalEditor
        '
        Me.FinalTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalTerminalEditor.Location = New System.Drawing.Point(163, 117)
        Me.FinalTerminalEditor.Name = "TermFinal"
        Me.FinalTerminalEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalTerminalEditor.TabIndex = 79
        Me.FinalTerminalEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 15)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Terminal Final"
        '
        'FinalTerminalSearchButton
        '
        Me.FinalTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalTerminalSearchButton.CausesValidation = False
        Me.FinalTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalSearchButton.Location = New System.Drawing.Point(254, 117)
        Me.FinalTerminalSearchButton.Name = "BuscarTermFin"
        Me.FinalTerminalSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalTerminalSearchButton.TabIndex = 81
        Me.FinalTerminalSearchButton.TabStop = False
        Me.FinalTerminalSearchButton.Text = ". . ."
        Me.FinalTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'FinalTerminalNameLabel
        '
        Me.FinalTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalNameLabel.Location = New System.Drawing.Point(303, 117)
        Me.FinalTerminalNameLabel.Name = "NomTermFinal"
        Me.FinalTerminalNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalTerminalNameLabel.TabIndex = 82
        Me.FinalTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialTerminalEditor
        '
        Me.InitialTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialTerminalEditor.Location = New System.Drawing.Point(163, 89)
        Me.InitialTerminalEditor.Name = "TermInicial"
        Me.InitialTerminalEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialTerminalEditor.TabIndex = 75
        Me.InitialTerminalEditor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(26, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Terminal Inicial"
        '
        'InitialTerminalSearchButton
        '
        Me.InitialTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialTerminalSearchButton.CausesValidation = False
        Me.InitialTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalSearchButton.Location = New System.Drawing.Point(254, 89)
        Me.InitialTerminalSearchButton.Name = "BuscarTermIni"
        Me.InitialTerminalSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialTerminalSearchButton.TabIndex = 77
        Me.InitialTerminalSearchButton.TabStop = False
        Me.InitialTerminalSearchButton.Text = ". . ."
        Me.InitialTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'InitialTerminalNameLabel
        '
        Me.InitialTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalNameLabel.Location = New System.Drawing.Point(303, 89)
        Me.InitialTerminalNameLabel.Name = "NomTermInicial"
        Me.InitialTerminalNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialTerminalNameLabel.TabIndex = 78
        Me.InitialTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FinalClientCodeEditor
        '
        Me.FinalClientCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalClientCodeEditor.Location = New System.Drawing.Point(163, 46)
        Me.FinalClientCodeEditor.Name = "CodClienteFin"
        Me.FinalClientCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalClientCodeEditor.TabIndex = 71
        Me.FinalClientCodeEditor.Value = Nothing
        '
        'FinalClientCodeLabel
        '
        Me.FinalClientCodeLabel.AutoSize = True
        Me.FinalClientCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientCodeLabel.Location = New System.Drawing.Point(26, 49)
        Me.FinalClientCodeLabel.Name = "Label6"
        Me.FinalClientCodeLabel.Size = New System.Drawing.Size(117, 15)
        Me.FinalClientCodeLabel.TabIndex = 72
        Me.FinalClientCodeLabel.Text = "Código Cliente Final"
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(254, 46)
        Me.FinalClientSearchButton.Name = "BuscarClienteFin"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalClientSearchButton.TabIndex = 73
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = ". . ."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = False
        '
        'FinalClientNameLabel
        '
        Me.FinalClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientNameLabel.Location = New System.Drawing.Point(303, 46)
        Me.FinalClientNameLabel.Name = "NomClienteFin"
        Me.FinalClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalClientNameLabel.TabIndex = 74
        Me.FinalClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.CausesValidation = False
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Location = New System.Drawing.Point(754, 112)
        Me.HelpButton.Name = "Cargar"
        Me.HelpButton.Size = New System.Drawing.Size(167, 27)
        Me.HelpButton.TabIndex = 69
        Me.HelpButton.TabStop = False
        Me.HelpButton.Text = "Buscar Facturas"
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'MainContentPanel
        '
        Me.MainContentPanel.BackColor = System.Drawing.Color.White
        Me.MainContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainContentPanel.Controls.Add(Me.Grid)
        Me.MainContentPanel.Controls.Add(Me.TotalPendingLabel)
        Me.MainContentPanel.Controls.Add(Me.Label3)
        Me.MainContentPanel.Controls.Add(Me.Panel2)
        Me.MainContentPanel.Location = New System.Drawing.Point(5, 8)
        Me.MainContentPanel.Name = "Panel3"
        Me.MainContentPanel.Size = New System.Drawing.Size(994, 646)
        Me.MainContentPanel.TabIndex = 23
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.InvoiceBindingSource
        AppearanceATemp_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = AppearanceATemp_8
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 33
        UltraGridColumn30.Header.VisiblePosition = 28
        UltraGridColumn31.Header.VisiblePosition = 29
        UltraGridColumn32.Header.VisiblePosition = 30
        UltraGridColumn33.Header.VisiblePosition = 31
        UltraGridColumn34.Header.VisiblePosition = 32
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        AppearanceATemp_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        AppearanceATemp_9.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = AppearanceATemp_9
        AppearanceATemp_10.BackColor = System.Drawing.Color.White
        AppearanceATemp_10.ThemedElementAlpha = Global.Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = AppearanceATemp_10
        AppearanceATemp_11.BackColor = System.Drawing.Color.White
        AppearanceATemp_11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        AppearanceATemp_11.BackGradientStyle = Global.Infragistics.Win.GradientStyle.Vertical
        AppearanceATemp_11.ThemedElementAlpha = Global.Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = AppearanceATemp_11
        AppearanceATemp_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = AppearanceATemp_12
        AppearanceATemp_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = AppearanceATemp_13
        AppearanceATemp_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = AppearanceATemp_14
        AppearanceATemp_15.ThemedElementAlpha = Global.Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = AppearanceATemp_15
        AppearanceATemp_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = AppearanceATemp_16
        AppearanceATemp_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = AppearanceATemp_17
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Grid.Location = New System.Drawing.Point(10, 184)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(973, 409)
        Me.Grid.TabIndex = 75
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "VistaDocRemesasHosSEPA"
        Me.InvoiceBindingSource.DataSource = Me.InvoiceDataSet
        '
        'InvoiceDataSet
        '
        Me.InvoiceDataSet.DataSetName = "DsDocumentos"
        Me.InvoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalPendingLabel
        '
        Me.TotalPendingLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPendingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPendingLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPendingLabel.Location = New System.Drawing.Point(863, 608)
        Me.TotalPendingLabel.Name = "TotalPendiente"
        Me.TotalPendingLabel.Size = New System.Drawing.Size(120, 21)
        Me.TotalPendingLabel.TabIndex = 75
        Me.TotalPendingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPendingLabel.Value = Nothing
        Me.TotalPendingLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPendingLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalPendingLabel.VerMoneda = True
        '
        'InvoiceSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 736)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSeleccFraHosSEPA"
        Me.Text = "SELECCIÓN DE FACTURAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainContentPanel.ResumeLayout(False)
        Me.MainContentPanel.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InitialClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents MainContentPanel As System.Windows.Forms.Panel
    Friend WithEvents SelectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeselectAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AcceptSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPendingLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShowHelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents InvoiceDataSet As CapaDatos.DsDocumentos
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource

    Private WithEvents Grid As CapaUtil.TellaNoGrid
End Class
