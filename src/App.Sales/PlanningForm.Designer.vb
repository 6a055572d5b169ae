<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlanningForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PlanningDataSet = New CapaDatos.DsPlanning()
        Me.PlanningBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HorarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonsFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.BookButton = New CapaRecursos.BotonGris()
        Me.DetailButton = New CapaRecursos.BotonGris()
        Me.LockButton = New CapaRecursos.BotonGris()
        Me.CancelButton = New CapaRecursos.BotonGris()
        Me.ToCommandButton = New CapaRecursos.BotonGris()
        Me.MoveButton = New CapaRecursos.BotonNaranja()
        Me.PrintButton = New CapaRecursos.BotonGris()
        Me.SmsButton = New CapaRecursos.BotonGris()
        Me.HelpButton = New CapaRecursos.BotonGris()
        Me.ExitButton = New CapaRecursos.BotonGris()
        Me.ScrollHorizontalPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.ResourceDecrementButton = New CapaRecursos.BotonNaranja()
        Me.ResourceIncrementButton = New CapaRecursos.BotonNaranja()
        Me.ResourceDecrementLongButton = New CapaRecursos.BotonNaranja()
        Me.ResourceIncrementLongButton = New CapaRecursos.BotonNaranja()
        Me.BottomFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.ScrollVerticalPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.IntervalDecrementButton = New CapaRecursos.BotonNaranja()
        Me.IntervalDecrementLongButton = New CapaRecursos.BotonNaranja()
        Me.IntervalIncrementButton = New CapaRecursos.BotonNaranja()
        Me.IntervalIncrementLongButton = New CapaRecursos.BotonNaranja()
        Me.ColorDialogProperty = New System.Windows.Forms.ColorDialog()
        Me.PlanningControl = New CapaUtil.TableLayoutPlanning()
        Me.ToolStrip = New CapaUtil.ToolStripRENVEREL()
        Me.PlanningLabel = New System.Windows.Forms.ToolStripLabel()
        Me.DescriptionButton = New System.Windows.Forms.ToolStripButton()
        Me.DateButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanningBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonsFlowPanel.SuspendLayout()
        Me.ScrollHorizontalPanel.SuspendLayout()
        Me.BottomFlowPanel.SuspendLayout()
        Me.ScrollVerticalPanel.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsPlanning
        '
        Me.PlanningDataSet.DataSetName = "DsPlanning"
        Me.PlanningDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlanningBindingSource
        '
        Me.PlanningBindingSource.DataMember = "Planning"
        Me.PlanningBindingSource.DataSource = Me.PlanningDataSet
        '
        'Planning_HorarioBindingSource
        '
        Me.HorarioBindingSource.DataMember = "Planning_Horario"
        Me.HorarioBindingSource.DataSource = Me.PlanningDataSet
        '
        'Planning_Servicios_EmpleadosBindingSource
        '
        Me.ServicesBindingSource.DataMember = "Planning_Servicios_Empleados"
        Me.ServicesBindingSource.DataSource = Me.PlanningDataSet
        '
        'FlowLayoutPanelBotones
        '
        Me.ButtonsFlowPanel.AutoSize = True
        Me.ButtonsFlowPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonsFlowPanel.Controls.Add(Me.BookButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.DetailButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.LockButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.CancelButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.ToCommandButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.MoveButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.PrintButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.SmsButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.HelpButton)
        Me.ButtonsFlowPanel.Controls.Add(Me.ExitButton)
        Me.ButtonsFlowPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.ButtonsFlowPanel.Location = New System.Drawing.Point(0, 94)
        Me.ButtonsFlowPanel.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ButtonsFlowPanel.Name = "FlowLayoutPanelBotones"
        Me.ButtonsFlowPanel.Size = New System.Drawing.Size(131, 500)
        Me.ButtonsFlowPanel.TabIndex = 13
        '
        'ZLaTeclaReservar
        '
        Me.BookButton.BackColor = System.Drawing.Color.Transparent
        Me.BookButton.ConFoco = False
        Me.BookButton.ConHover = True
        Me.BookButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BookButton.Letra = ""
        Me.BookButton.Location = New System.Drawing.Point(0, 0)
        Me.BookButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BookButton.Name = "ZLaTeclaReservar"
        Me.BookButton.Size = New System.Drawing.Size(131, 47)
        Me.BookButton.TabIndex = 0
        Me.BookButton.TabStop = False
        Me.BookButton.Text = "Reservar"
        Me.BookButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaDetalle
        '
        Me.DetailButton.BackColor = System.Drawing.Color.Transparent
        Me.DetailButton.ConFoco = False
        Me.DetailButton.ConHover = True
        Me.DetailButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailButton.Letra = ""
        Me.DetailButton.Location = New System.Drawing.Point(0, 50)
        Me.DetailButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.DetailButton.Name = "ZLaTeclaDetalle"
        Me.DetailButton.Size = New System.Drawing.Size(131, 47)
        Me.DetailButton.TabIndex = 0
        Me.DetailButton.TabStop = False
        Me.DetailButton.Text = "Detalle"
        Me.DetailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaBloquear
        '
        Me.LockButton.BackColor = System.Drawing.Color.Transparent
        Me.LockButton.ConFoco = False
        Me.LockButton.ConHover = True
        Me.LockButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockButton.Letra = ""
        Me.LockButton.Location = New System.Drawing.Point(0, 100)
        Me.LockButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.LockButton.Name = "ZLaTeclaBloquear"
        Me.LockButton.Size = New System.Drawing.Size(131, 47)
        Me.LockButton.TabIndex = 0
        Me.LockButton.TabStop = False
        Me.LockButton.Text = "Bloquear"
        Me.LockButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaAnular
        '
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConFoco = False
        Me.CancelButton.ConHover = True
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Letra = ""
        Me.CancelButton.Location = New System.Drawing.Point(0, 150)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.CancelButton.Name = "ZLaTeclaAnular"
        Me.CancelButton.Size = New System.Drawing.Size(131, 47)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.TabStop = False
        Me.CancelButton.Text = "Anular"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaPasarAComanda
        '
        Me.ToCommandButton.BackColor = System.Drawing.SystemColors.Control
        Me.ToCommandButton.ConFoco = False
        Me.ToCommandButton.ConHover = True
        Me.ToCommandButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToCommandButton.Letra = ""
        Me.ToCommandButton.Location = New System.Drawing.Point(0, 200)
        Me.ToCommandButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.ToCommandButton.Name = "ZLaTeclaPasarAComanda"
        Me.ToCommandButton.Size = New System.Drawing.Size(131, 47)
        Me.ToCommandButton.TabIndex = 0
        Me.ToCommandButton.TabStop = False
        Me.ToCommandButton.Text = "Pasar a Comanda"
        Me.ToCommandButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaMover
        '
        Me.MoveButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveButton.ConHover = True
        Me.MoveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.MoveButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.MoveButton.Image = Nothing
        Me.MoveButton.Location = New System.Drawing.Point(0, 250)
        Me.MoveButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.MoveButton.Name = "ZLaTeclaMover"
        Me.MoveButton.Size = New System.Drawing.Size(131, 47)
        Me.MoveButton.TabIndex = 0
        Me.MoveButton.TabStop = False
        Me.MoveButton.Text = "Mover"
        Me.MoveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaImprimir
        '
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConFoco = False
        Me.PrintButton.ConHover = True
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Letra = ""
        Me.PrintButton.Location = New System.Drawing.Point(0, 300)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.PrintButton.Name = "ZLaTeclaImprimir"
        Me.PrintButton.Size = New System.Drawing.Size(131, 47)
        Me.PrintButton.TabIndex = 0
        Me.PrintButton.TabStop = False
        Me.PrintButton.Text = "Consulta"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaSMS
        '
        Me.SmsButton.BackColor = System.Drawing.Color.Transparent
        Me.SmsButton.ConFoco = False
        Me.SmsButton.ConHover = True
        Me.SmsButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsButton.Letra = ""
        Me.SmsButton.Location = New System.Drawing.Point(0, 350)
        Me.SmsButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.SmsButton.Name = "ZLaTeclaSMS"
        Me.SmsButton.Size = New System.Drawing.Size(131, 47)
        Me.SmsButton.TabIndex = 0
        Me.SmsButton.TabStop = False
        Me.SmsButton.Text = "SMS"
        Me.SmsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaAyuda
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConFoco = False
        Me.HelpButton.ConHover = True
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Letra = ""
        Me.HelpButton.Location = New System.Drawing.Point(0, 400)
        Me.HelpButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.HelpButton.Name = "ZLaTeclaAyuda"
        Me.HelpButton.Size = New System.Drawing.Size(131, 47)
        Me.HelpButton.TabIndex = 0
        Me.HelpButton.TabStop = False
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZLaTeclaSalir
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConFoco = False
        Me.ExitButton.ConHover = True
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Letra = ""
        Me.ExitButton.Location = New System.Drawing.Point(0, 450)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.ExitButton.Name = "ZLaTeclaSalir"
        Me.ExitButton.Size = New System.Drawing.Size(131, 47)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.TabStop = False
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanelScrollHorizontal
        '
        Me.ScrollHorizontalPanel.AutoSize = True
        Me.ScrollHorizontalPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ScrollHorizontalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollHorizontalPanel.Controls.Add(Me.ResourceDecrementButton)
        Me.ScrollHorizontalPanel.Controls.Add(Me.ResourceIncrementButton)
        Me.ScrollHorizontalPanel.Controls.Add(Me.ResourceDecrementLongButton)
        Me.ScrollHorizontalPanel.Controls.Add(Me.ResourceIncrementLongButton)
        Me.ScrollHorizontalPanel.Location = New System.Drawing.Point(0, 604)
        Me.ScrollHorizontalPanel.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ScrollHorizontalPanel.Name = "FlowLayoutPanelScrollHorizontal"
        Me.ScrollHorizontalPanel.Size = New System.Drawing.Size(130, 74)
        Me.ScrollHorizontalPanel.TabIndex = 15
        '
        'TellaNoBotonScrollRecursoDecrementar
        '
        Me.ResourceDecrementButton.BackColor = System.Drawing.Color.Transparent
        Me.ResourceDecrementButton.ConHover = True
        Me.ResourceDecrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResourceDecrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ResourceDecrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResourceDecrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.ResourceDecrementButton.Image = Nothing
        Me.ResourceDecrementButton.Location = New System.Drawing.Point(1, 1)
        Me.ResourceDecrementButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ResourceDecrementButton.Name = "TellaNoBotonScrollRecursoDecrementar"
        Me.ResourceDecrementButton.Size = New System.Drawing.Size(62, 34)
        Me.ResourceDecrementButton.TabIndex = 6
        Me.ResourceDecrementButton.Text = Nothing
        Me.ResourceDecrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollRecursoIncrementar
        '
        Me.ResourceIncrementButton.BackColor = System.Drawing.Color.Transparent
        Me.ResourceIncrementButton.ConHover = True
        Me.ResourceIncrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResourceIncrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ResourceIncrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResourceIncrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.ResourceIncrementButton.Image = Nothing
        Me.ResourceIncrementButton.Location = New System.Drawing.Point(65, 1)
        Me.ResourceIncrementButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ResourceIncrementButton.Name = "TellaNoBotonScrollRecursoIncrementar"
        Me.ResourceIncrementButton.Size = New System.Drawing.Size(62, 34)
        Me.ResourceIncrementButton.TabIndex = 7
        Me.ResourceIncrementButton.Text = Nothing
        Me.ResourceIncrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollRecursoDecrementarLargo
        '
        Me.ResourceDecrementLongButton.BackColor = System.Drawing.Color.Transparent
        Me.ResourceDecrementLongButton.ConHover = True
        Me.ResourceDecrementLongButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResourceDecrementLongButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ResourceDecrementLongButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResourceDecrementLongButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioHorizontal
        Me.ResourceDecrementLongButton.Image = Nothing
        Me.ResourceDecrementLongButton.Location = New System.Drawing.Point(1, 37)
        Me.ResourceDecrementLongButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ResourceDecrementLongButton.Name = "TellaNoBotonScrollRecursoDecrementarLargo"
        Me.ResourceDecrementLongButton.Size = New System.Drawing.Size(62, 34)
        Me.ResourceDecrementLongButton.TabIndex = 0
        Me.ResourceDecrementLongButton.Text = Nothing
        Me.ResourceDecrementLongButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollRecursoIncrementarLargo
        '
        Me.ResourceIncrementLongButton.BackColor = System.Drawing.Color.Transparent
        Me.ResourceIncrementLongButton.ConHover = True
        Me.ResourceIncrementLongButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResourceIncrementLongButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ResourceIncrementLongButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResourceIncrementLongButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinHorizontal
        Me.ResourceIncrementLongButton.Image = Nothing
        Me.ResourceIncrementLongButton.Location = New System.Drawing.Point(65, 37)
        Me.ResourceIncrementLongButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ResourceIncrementLongButton.Name = "TellaNoBotonScrollRecursoIncrementarLargo"
        Me.ResourceIncrementLongButton.Size = New System.Drawing.Size(62, 34)
        Me.ResourceIncrementLongButton.TabIndex = 1
        Me.ResourceIncrementLongButton.Text = Nothing
        Me.ResourceIncrementLongButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanelInferior
        '
        Me.BottomFlowPanel.AutoSize = True
        Me.BottomFlowPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BottomFlowPanel.Controls.Add(Me.ScrollVerticalPanel)
        Me.BottomFlowPanel.Controls.Add(Me.ButtonsFlowPanel)
        Me.BottomFlowPanel.Controls.Add(Me.ScrollHorizontalPanel)
        Me.BottomFlowPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BottomFlowPanel.Location = New System.Drawing.Point(887, 39)
        Me.BottomFlowPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomFlowPanel.Name = "FlowLayoutPanelInferior"
        Me.BottomFlowPanel.Size = New System.Drawing.Size(131, 723)
        Me.BottomFlowPanel.TabIndex = 16
        '
        'FlowLayoutPanelScrollVertical
        '
        Me.ScrollVerticalPanel.AutoSize = True
        Me.ScrollVerticalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollVerticalPanel.Controls.Add(Me.IntervalDecrementButton)
        Me.ScrollVerticalPanel.Controls.Add(Me.IntervalDecrementLongButton)
        Me.ScrollVerticalPanel.Controls.Add(Me.IntervalIncrementButton)
        Me.ScrollVerticalPanel.Controls.Add(Me.IntervalIncrementLongButton)
        Me.ScrollVerticalPanel.Location = New System.Drawing.Point(0, 10)
        Me.ScrollVerticalPanel.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ScrollVerticalPanel.Name = "FlowLayoutPanelScrollVertical"
        Me.ScrollVerticalPanel.Size = New System.Drawing.Size(130, 74)
        Me.ScrollVerticalPanel.TabIndex = 16
        '
        'TellaNoBotonScrollIntervaloDecrementar
        '
        Me.IntervalDecrementButton.BackColor = System.Drawing.Color.Transparent
        Me.IntervalDecrementButton.ConHover = True
        Me.IntervalDecrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntervalDecrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.IntervalDecrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalDecrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.IntervalDecrementButton.Image = Nothing
        Me.IntervalDecrementButton.Location = New System.Drawing.Point(1, 1)
        Me.IntervalDecrementButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IntervalDecrementButton.Name = "TellaNoBotonScrollIntervaloDecrementar"
        Me.IntervalDecrementButton.Size = New System.Drawing.Size(62, 34)
        Me.IntervalDecrementButton.TabIndex = 2
        Me.IntervalDecrementButton.Text = Nothing
        Me.IntervalDecrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollIntervaloDecrementarLargo
        '
        Me.IntervalDecrementLongButton.BackColor = System.Drawing.Color.Transparent
        Me.IntervalDecrementLongButton.ConHover = True
        Me.IntervalDecrementLongButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntervalDecrementLongButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.IntervalDecrementLongButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalDecrementLongButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.IntervalDecrementLongButton.Image = Nothing
        Me.IntervalDecrementLongButton.Location = New System.Drawing.Point(65, 1)
        Me.IntervalDecrementLongButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IntervalDecrementLongButton.Name = "TellaNoBotonScrollIntervaloDecrementarLargo"
        Me.IntervalDecrementLongButton.Size = New System.Drawing.Size(62, 34)
        Me.IntervalDecrementLongButton.TabIndex = 4
        Me.IntervalDecrementLongButton.Text = Nothing
        Me.IntervalDecrementLongButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollIntervaloIncrementar
        '
        Me.IntervalIncrementButton.BackColor = System.Drawing.Color.Transparent
        Me.IntervalIncrementButton.ConHover = True
        Me.IntervalIncrementButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntervalIncrementButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.IntervalIncrementButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalIncrementButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaAbajo
        Me.IntervalIncrementButton.Image = Nothing
        Me.IntervalIncrementButton.Location = New System.Drawing.Point(1, 37)
        Me.IntervalIncrementButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IntervalIncrementButton.Name = "TellaNoBotonScrollIntervaloIncrementar"
        Me.IntervalIncrementButton.Size = New System.Drawing.Size(62, 34)
        Me.IntervalIncrementButton.TabIndex = 3
        Me.IntervalIncrementButton.Text = Nothing
        Me.IntervalIncrementButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonScrollIntervaloIncrementarLargo
        '
        Me.IntervalIncrementLongButton.BackColor = System.Drawing.Color.Transparent
        Me.IntervalIncrementLongButton.ConHover = True
        Me.IntervalIncrementLongButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.IntervalIncrementLongButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.IntervalIncrementLongButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalIncrementLongButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.IntervalIncrementLongButton.Image = Nothing
        Me.IntervalIncrementLongButton.Location = New System.Drawing.Point(65, 37)
        Me.IntervalIncrementLongButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IntervalIncrementLongButton.Name = "TellaNoBotonScrollIntervaloIncrementarLargo"
        Me.IntervalIncrementLongButton.Size = New System.Drawing.Size(62, 34)
        Me.IntervalIncrementLongButton.TabIndex = 5
        Me.IntervalIncrementLongButton.Text = Nothing
        Me.IntervalIncrementLongButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtrlPlanning
        '
        Me.PlanningControl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PlanningControl.BackColor = System.Drawing.Color.White
        Me.PlanningControl.ColorCabecera = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PlanningControl.ColorCeldasSeleccionadas = System.Drawing.Color.Blue
        Me.PlanningControl.ColorCita = System.Drawing.Color.Green
        Me.PlanningControl.ColorCitaBloqueada = System.Drawing.Color.Red
        Me.PlanningControl.ColorCitaSeleccionada = System.Drawing.Color.Blue
        Me.PlanningControl.ColorFondoCeldas = System.Drawing.Color.White
        Me.PlanningControl.ColorIntervalos = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PlanningControl.ColorLetraCita = System.Drawing.Color.White
        Me.PlanningControl.ColorLetraCitaBloqueada = System.Drawing.Color.White
        Me.PlanningControl.ColorPrimeraCeldaSeleccionada = System.Drawing.Color.Blue
        Me.PlanningControl.ColumnCount = 2
        Me.PlanningControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PlanningControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PlanningControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlanningControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlanningControl.ForeColor = System.Drawing.Color.Black
        Me.PlanningControl.FuenteCita = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlanningControl.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.PlanningControl.Location = New System.Drawing.Point(0, 39)
        Me.PlanningControl.Margin = New System.Windows.Forms.Padding(0)
        Me.PlanningControl.ModoMover = False
        Me.PlanningControl.Name = "CtrlPlanning"
        Me.PlanningControl.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.PlanningControl.RowCount = 2
        Me.PlanningControl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PlanningControl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PlanningControl.Size = New System.Drawing.Size(887, 723)
        Me.PlanningControl.TabIndex = 0
        Me.PlanningControl.TipoSeleccion = CapaUtil.TableLayoutPlanning.enumTipoSeleccion.LinealPorRecurso
        '
        'ToolStrip1
        '
        Me.ToolStrip.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlanningLabel, Me.DescriptionButton, Me.DateButton})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.ToolStrip.Name = "ToolStrip1"
        Me.ToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStrip.Size = New System.Drawing.Size(1018, 39)
        Me.ToolStrip.TabIndex = 0
        '
        'ToolStripLabel1
        '
        Me.PlanningLabel.ForeColor = System.Drawing.Color.Black
        Me.PlanningLabel.Name = "ToolStripLabel1"
        Me.PlanningLabel.Size = New System.Drawing.Size(108, 36)
        Me.PlanningLabel.Text = "Planning"
        '
        'ToolStripButtonDescPlanning
        '
        Me.DescriptionButton.AutoSize = False
        Me.DescriptionButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DescriptionButton.ForeColor = System.Drawing.Color.Black
        Me.DescriptionButton.Image = My.Resources.Resources.flag_ch_small
        Me.DescriptionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DescriptionButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DescriptionButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DescriptionButton.Name = "ToolStripButtonDescPlanning"
        Me.DescriptionButton.Size = New System.Drawing.Size(420, 36)
        Me.DescriptionButton.Text = "Descripción del Planning Larga"
        '
        'ToolStripButtonFechaPlanning
        '
        Me.DateButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.DateButton.ForeColor = System.Drawing.Color.Black
        Me.DateButton.Image = My.Resources.Resources.flag_us_small
        Me.DateButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DateButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DateButton.Name = "ToolStripButtonFechaPlanning"
        Me.DateButton.Size = New System.Drawing.Size(449, 36)
        Me.DateButton.Text = "Miércoles, 22 de Septiembre de 2010"
        '
        'FormTPVPlanning
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1018, 762)
        Me.ControlBox = False
        Me.Controls.Add(Me.PlanningControl)
        Me.Controls.Add(Me.BottomFlowPanel)
        Me.Controls.Add(Me.ToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormTPVPlanning"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PlanningDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonsFlowPanel.ResumeLayout(False)
        Me.ScrollHorizontalPanel.ResumeLayout(False)
        Me.BottomFlowPanel.ResumeLayout(False)
        Me.BottomFlowPanel.PerformLayout()
        Me.ScrollVerticalPanel.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PlanningControl As CapaUtil.TableLayoutPlanning
    Friend WithEvents PlanningDataSet As CapaDatos.DsPlanning
    Friend WithEvents PlanningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HorarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip As CapaUtil.ToolStripRENVEREL
    Friend WithEvents PlanningLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DescriptionButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DetailButton As CapaRecursos.BotonGris
    Friend WithEvents CancelButton As CapaRecursos.BotonGris
    Friend WithEvents LockButton As CapaRecursos.BotonGris
    Friend WithEvents BookButton As CapaRecursos.BotonGris
    Friend WithEvents ToCommandButton As CapaRecursos.BotonGris
    Friend WithEvents ExitButton As CapaRecursos.BotonGris
    Friend WithEvents ButtonsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents HelpButton As CapaRecursos.BotonGris
    Friend WithEvents ScrollHorizontalPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ResourceDecrementLongButton As CapaRecursos.BotonNaranja
    Friend WithEvents BottomFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ResourceIncrementLongButton As CapaRecursos.BotonNaranja
    Friend WithEvents IntervalDecrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents IntervalIncrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents IntervalDecrementLongButton As CapaRecursos.BotonNaranja
    Friend WithEvents IntervalIncrementLongButton As CapaRecursos.BotonNaranja
    Friend WithEvents ResourceDecrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents ResourceIncrementButton As CapaRecursos.BotonNaranja
    Friend WithEvents ScrollVerticalPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MoveButton As CapaRecursos.BotonNaranja
    Friend WithEvents PrintButton As CapaRecursos.BotonGris
    Friend WithEvents ColorDialogProperty As System.Windows.Forms.ColorDialog
    Friend WithEvents SmsButton As CapaRecursos.BotonGris
End Class
