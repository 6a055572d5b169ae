<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BulkChargesForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DsFacturas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Documento")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Con_Propina")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FormaPago")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescFormaPago")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaPago")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Seleccion")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InitialClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialClientCodeLabel = New System.Windows.Forms.Label()
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialClientNameLabel = New System.Windows.Forms.Label()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.PaymentMethodNameLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PaymentMethodCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.MarkAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectSelectionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UnmarkAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.FinalTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FinalTerminalLabel = New System.Windows.Forms.Label()
        Me.FinalTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalTerminalNameLabel = New System.Windows.Forms.Label()
        Me.InitialTerminalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.InitialTerminalLabel = New System.Windows.Forms.Label()
        Me.InitialTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.InitialTerminalNameLabel = New System.Windows.Forms.Label()
        Me.FinalClientCodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalClientNameLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodGroup = New System.Windows.Forms.GroupBox()
        Me.LoadInvoicesButton = New CapaUtil.TellaNoBotonClick()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.SelectedTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PendingTotalDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.InvoiceGrid = New CapaUtil.TellaNoGrid()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BulkChargesData = New CapaDatos.DsCobrosMasivosHos()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMethodCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterPanel.SuspendLayout()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentMethodGroup.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BulkChargesData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.MarkAllButton)
        Me.PanelPie.Controls.Add(Me.UnmarkAllButton)
        Me.PanelPie.Controls.Add(Me.CollectSelectionButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 645)
        Me.PanelPie.Size = New System.Drawing.Size(890, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(890, 714)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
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
        'InitialDateLabel
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(659, 19)
        Me.InitialDateLabel.Name = "Label7"
        Me.InitialDateLabel.Size = New System.Drawing.Size(77, 15)
        Me.InitialDateLabel.TabIndex = 56
        Me.InitialDateLabel.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance1
        Me.InitialDateEditor.DataFilter = zFiltroGridFecha1
        Me.InitialDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialDateEditor.Location = New System.Drawing.Point(745, 15)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.InitialDateEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(659, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance27
        Me.FinalDateEditor.DataFilter = zFiltroGridFecha2
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalDateEditor.Location = New System.Drawing.Point(745, 43)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 2
        '
        'PaymentMethodNameLabel
        '
        Me.PaymentMethodNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PaymentMethodNameLabel.Location = New System.Drawing.Point(255, 21)
        Me.PaymentMethodNameLabel.Name = "NomFormaPago"
        Me.PaymentMethodNameLabel.Size = New System.Drawing.Size(322, 22)
        Me.PaymentMethodNameLabel.TabIndex = 62
        Me.PaymentMethodNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodSearchButton
        '
        Me.PaymentMethodSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(206, 21)
        Me.PaymentMethodSearchButton.Name = "BuscarFormaPago"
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
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Forma de Pago"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodCodeEditor
        '
        Me.PaymentMethodCodeEditor.Location = New System.Drawing.Point(143, 21)
        Me.PaymentMethodCodeEditor.Name = "FormaPago"
        Me.PaymentMethodCodeEditor.Size = New System.Drawing.Size(57, 22)
        Me.PaymentMethodCodeEditor.TabIndex = 3
        Me.PaymentMethodCodeEditor.Value = Nothing
        '
        'MarkAllButton
        '
        Me.MarkAllButton.Appearance = Appearance3
        Me.MarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.MarkAllButton.ConHover = True
        Me.MarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.MarkAllButton.Image = Nothing
        Me.MarkAllButton.Location = New System.Drawing.Point(223, 16)
        Me.MarkAllButton.Name = "MarcarTodo"
        Me.MarkAllButton.PressedAppearance = Appearance3
        Me.MarkAllButton.Size = New System.Drawing.Size(150, 34)
        Me.MarkAllButton.TabIndex = 69
        Me.MarkAllButton.Text = "Marcar Todo"
        Me.MarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectSelectionButton
        '
        Me.CollectSelectionButton.Appearance = Appearance4
        Me.CollectSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectSelectionButton.ConHover = True
        Me.CollectSelectionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectSelectionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectSelectionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.CollectSelectionButton.Image = Nothing
        Me.CollectSelectionButton.Location = New System.Drawing.Point(633, 16)
        Me.CollectSelectionButton.Name = "CobrarSeleccion"
        Me.CollectSelectionButton.PressedAppearance = Appearance4
        Me.CollectSelectionButton.Size = New System.Drawing.Size(182, 34)
        Me.CollectSelectionButton.TabIndex = 70
        Me.CollectSelectionButton.Text = "Cobrar Selección"
        Me.CollectSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectSelectionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'UnmarkAllButton
        '
        Me.UnmarkAllButton.Appearance = Appearance5
        Me.UnmarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.UnmarkAllButton.ConHover = True
        Me.UnmarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnmarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnmarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.UnmarkAllButton.Image = Nothing
        Me.UnmarkAllButton.Location = New System.Drawing.Point(420, 16)
        Me.UnmarkAllButton.Name = "DesmarcarTodo"
        Me.UnmarkAllButton.PressedAppearance = Appearance5
        Me.UnmarkAllButton.Size = New System.Drawing.Size(150, 34)
        Me.UnmarkAllButton.TabIndex = 68
        Me.UnmarkAllButton.Text = "Desmarcar Todo"
        Me.UnmarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnmarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 16)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(150, 34)
        Me.ExitButton.TabIndex = 67
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(609, 597)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Total Pendiente"
        '
        'FilterPanel
        '
        Me.FilterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterPanel.Controls.Add(Me.FinalTerminalEditor)
        Me.FilterPanel.Controls.Add(Me.FinalTerminalLabel)
        Me.FilterPanel.Controls.Add(Me.FinalTerminalSearchButton)
        Me.FilterPanel.Controls.Add(Me.FinalTerminalNameLabel)
        Me.FilterPanel.Controls.Add(Me.InitialTerminalEditor)
        Me.FilterPanel.Controls.Add(Me.InitialTerminalLabel)
        Me.FilterPanel.Controls.Add(Me.InitialTerminalSearchButton)
        Me.FilterPanel.Controls.Add(Me.InitialTerminalNameLabel)
        Me.FilterPanel.Controls.Add(Me.FinalClientCodeEditor)
        Me.FilterPanel.Controls.Add(Me.Label6)
        Me.FilterPanel.Controls.Add(Me.FinalClientSearchButton)
        Me.FilterPanel.Controls.Add(Me.FinalClientNameLabel)
        Me.FilterPanel.Controls.Add(Me.PaymentMethodGroup)
        Me.FilterPanel.Controls.Add(Me.LoadInvoicesButton)
        Me.FilterPanel.Controls.Add(Me.InitialClientCodeEditor)
        Me.FilterPanel.Controls.Add(Me.InitialClientCodeLabel)
        Me.FilterPanel.Controls.Add(Me.Label2)
        Me.FilterPanel.Controls.Add(Me.InitialClientSearchButton)
        Me.FilterPanel.Controls.Add(Me.FinalDateEditor)
        Me.FilterPanel.Controls.Add(Me.InitialClientNameLabel)
        Me.FilterPanel.Controls.Add(Me.InitialDateLabel)
        Me.FilterPanel.Controls.Add(Me.InitialDateEditor)
        Me.FilterPanel.Location = New System.Drawing.Point(4, 6)
        Me.FilterPanel.Name = "Panel2"
        Me.FilterPanel.Size = New System.Drawing.Size(860, 203)
        Me.FilterPanel.TabIndex = 66
        '
        'FinalTerminalEditor
        '
        Me.FinalTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalTerminalEditor.Location = New System.Drawing.Point(163, 108)
        Me.FinalTerminalEditor.Name = "TerminalFinal"
        Me.FinalTerminalEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalTerminalEditor.TabIndex = 79
        Me.FinalTerminalEditor.Value = Nothing
        '
        'FinalTerminalLabel
        '
        Me.FinalTerminalLabel.AutoSize = True
        Me.FinalTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalLabel.Location = New System.Drawing.Point(26, 112)
        Me.FinalTerminalLabel.Name = "Label1"
        Me.FinalTerminalLabel.Size = New System.Drawing.Size(85, 15)
        Me.FinalTerminalLabel.TabIndex = 80
        Me.FinalTerminalLabel.Text = "Terminal Final"
        '
        'FinalTerminalSearchButton
        '
        Me.FinalTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalTerminalSearchButton.CausesValidation = False
        Me.FinalTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalTerminalSearchButton.Location = New System.Drawing.Point(254, 108)
        Me.FinalTerminalSearchButton.Name = "BuscarTermFin"
        Me.FinalTerminalSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalTerminalSearchButton.TabIndex = 81
        Me.FinalTerminalSearchButton.TabStop = False
        Me.FinalTerminalSearchButton.Text = ". . ."
        Me.FinalTerminalSearchButton.UseVisualStyleBackColor = True
        '
        'FinalTerminalNameLabel
        '
        Me.FinalTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalTerminalNameLabel.Location = New System.Drawing.Point(303, 108)
        Me.FinalTerminalNameLabel.Name = "LblTerminalFin"
        Me.FinalTerminalNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalTerminalNameLabel.TabIndex = 82
        Me.FinalTerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitialTerminalEditor
        '
        Me.InitialTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialTerminalEditor.Location = New System.Drawing.Point(163, 80)
        Me.InitialTerminalEditor.Name = "TerminalInicial"
        Me.InitialTerminalEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialTerminalEditor.TabIndex = 75
        Me.InitialTerminalEditor.Value = Nothing
        '
        'InitialTerminalLabel
        '
        Me.InitialTerminalLabel.AutoSize = True
        Me.InitialTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalLabel.Location = New System.Drawing.Point(26, 84)
        Me.InitialTerminalLabel.Name = "Label10"
        Me.InitialTerminalLabel.Size = New System.Drawing.Size(92, 15)
        Me.InitialTerminalLabel.TabIndex = 76
        Me.InitialTerminalLabel.Text = "Terminal Inicial"
        '
        'InitialTerminalSearchButton
        '
        Me.InitialTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialTerminalSearchButton.CausesValidation = False
        Me.InitialTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialTerminalSearchButton.Location = New System.Drawing.Point(254, 80)
        Me.InitialTerminalSearchButton.Name = "BuscarTermIni"
        Me.InitialTerminalSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialTerminalSearchButton.TabIndex = 77
        Me.InitialTerminalSearchButton.TabStop = False
        Me.InitialTerminalSearchButton.Text = ". . ."
        Me.InitialTerminalSearchButton.UseVisualStyleBackColor = True
        '
        'InitialTerminalNameLabel
        '
        Me.InitialTerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InitialTerminalNameLabel.Location = New System.Drawing.Point(303, 80)
        Me.InitialTerminalNameLabel.Name = "LblTerminalIni"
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 15)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Código Cliente Final"
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(254, 46)
        Me.FinalClientSearchButton.Name = "BuscarClienteFin"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalClientSearchButton.TabIndex = 73
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = ". . ."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = True
        '
        'FinalClientNameLabel
        '
        Me.FinalClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientNameLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FinalClientNameLabel.Location = New System.Drawing.Point(303, 46)
        Me.FinalClientNameLabel.Name = "NomClienteFin"
        Me.FinalClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalClientNameLabel.TabIndex = 74
        Me.FinalClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PaymentMethodGroup
        '
        Me.PaymentMethodGroup.Controls.Add(Me.PaymentMethodCodeEditor)
        Me.PaymentMethodGroup.Controls.Add(Me.PaymentMethodSearchButton)
        Me.PaymentMethodGroup.Controls.Add(Me.PaymentMethodNameLabel)
        Me.PaymentMethodGroup.Controls.Add(Me.Label4)
        Me.PaymentMethodGroup.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PaymentMethodGroup.Location = New System.Drawing.Point(20, 136)
        Me.PaymentMethodGroup.Name = "GroupBox1"
        Me.PaymentMethodGroup.Size = New System.Drawing.Size(625, 55)
        Me.PaymentMethodGroup.TabIndex = 70
        Me.PaymentMethodGroup.TabStop = False
        '
        'LoadInvoicesButton
        '
        Me.LoadInvoicesButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadInvoicesButton.CausesValidation = False
        Me.LoadInvoicesButton.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LoadInvoicesButton.Location = New System.Drawing.Point(682, 100)
        Me.LoadInvoicesButton.Name = "Cargar"
        Me.LoadInvoicesButton.Size = New System.Drawing.Size(149, 27)
        Me.LoadInvoicesButton.TabIndex = 69
        Me.LoadInvoicesButton.TabStop = False
        Me.LoadInvoicesButton.Text = "Buscar Facturas"
        Me.LoadInvoicesButton.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.White
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.SelectedTotalDisplay)
        Me.ContentPanel.Controls.Add(Me.Label8)
        Me.ContentPanel.Controls.Add(Me.PendingTotalDisplay)
        Me.ContentPanel.Controls.Add(Me.Label3)
        Me.ContentPanel.Controls.Add(Me.InvoiceGrid)
        Me.ContentPanel.Controls.Add(Me.FilterPanel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 8)
        Me.ContentPanel.Name = "Panel3"
        Me.ContentPanel.Size = New System.Drawing.Size(876, 634)
        Me.ContentPanel.TabIndex = 23
        '
        'SelectedTotalDisplay
        '
        Me.SelectedTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SelectedTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectedTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedTotalDisplay.Location = New System.Drawing.Point(430, 594)
        Me.SelectedTotalDisplay.Name = "TotalSeleccion"
        Me.SelectedTotalDisplay.Size = New System.Drawing.Size(120, 21)
        Me.SelectedTotalDisplay.TabIndex = 77
        Me.SelectedTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SelectedTotalDisplay.Value = Nothing
        Me.SelectedTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SelectedTotalDisplay.VerFechaLimite = New Date(0)
        Me.SelectedTotalDisplay.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(300, 597)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Total Seleccion"
        '
        'PendingTotalDisplay
        '
        Me.PendingTotalDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PendingTotalDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PendingTotalDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingTotalDisplay.Location = New System.Drawing.Point(739, 594)
        Me.PendingTotalDisplay.Name = "TotalPendiente"
        Me.PendingTotalDisplay.Size = New System.Drawing.Size(120, 21)
        Me.PendingTotalDisplay.TabIndex = 75
        Me.PendingTotalDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PendingTotalDisplay.Value = Nothing
        Me.PendingTotalDisplay.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PendingTotalDisplay.VerFechaLimite = New Date(0)
        Me.PendingTotalDisplay.VerMoneda = True
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.ArribaAbajo = False
        Me.InvoiceGrid.AsignarLayoutEdicion = True
        Me.InvoiceGrid.AsignarLayoutLectura = False
        Me.InvoiceGrid.BloquearEdicion = False
        Me.InvoiceGrid.DataSource = Me.InvoiceBindingSource
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InvoiceGrid.DisplayLayout.Appearance = Appearance7
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 11
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.InvoiceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InvoiceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InvoiceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.InvoiceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.InvoiceGrid.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.InvoiceGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.InvoiceGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InvoiceGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InvoiceGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance16
        Me.InvoiceGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.InvoiceGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.InvoiceGrid.Location = New System.Drawing.Point(4, 215)
        Me.InvoiceGrid.Name = "Grid"
        Me.InvoiceGrid.Size = New System.Drawing.Size(860, 367)
        Me.InvoiceGrid.TabIndex = 66
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "DsFacturas"
        Me.InvoiceBindingSource.DataSource = Me.BulkChargesData
        '
        'BulkChargesData
        '
        Me.BulkChargesData.DataSetName = "DsCobrosMasivosHos"
        Me.BulkChargesData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BulkChargesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(890, 714)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCobrosMasivosHos"
        Me.Text = "COBROS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMethodCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentMethodGroup.ResumeLayout(False)
        Me.PaymentMethodGroup.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BulkChargesData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InitialClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PaymentMethodCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PaymentMethodNameLabel As System.Windows.Forms.Label
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents InvoiceGrid As CapaUtil.TellaNoGrid
    Friend WithEvents MarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UnmarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadInvoicesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PaymentMethodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CollectSelectionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents PendingTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SelectedTotalDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FinalTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents InitialTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents InitialTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialTerminalNameLabel As System.Windows.Forms.Label
    Friend WithEvents BulkChargesData As CapaDatos.DsCobrosMasivosHos
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource

End Class
