<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeDeliveryCollectionsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MoveDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MoveUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.DocumentsGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CalculatorControl = New CapaUtil.zCalculadora()
        Me.ActionsPanel = New System.Windows.Forms.Panel()
        Me.ListTitleLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PendingButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectedButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeliveriesOnAccountButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AssignDelivererButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CollectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelPaymentButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DrawerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArrivalGroupBox = New System.Windows.Forms.GroupBox()
        Me.AllShiftsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ActiveShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AssignTimeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ArrivalTitleLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.SearchMinutesButton = New CapaUtil.TellaNoBotonClick()
        Me.MinutesValue = New CapaUtil.TellaNoLabelFormat()
        Me.TimeValue = New CapaUtil.TellaNoLabelFormat()
        Me.SearchTimeButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SideButtonsPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.DocumentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionsPanel.SuspendLayout()
        Me.ArrivalGroupBox.SuspendLayout()
        Me.SideButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Location = New System.Drawing.Point(0, 736)
        Me.PanelPie.Size = New System.Drawing.Size(1029, 0)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SideButtonsPanel)
        Me.PanelPpal.Controls.Add(Me.ActionsPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1029, 736)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SideButtonsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Appearance = Appearance7
        Me.MoveDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveDownButton.ConHover = True
        Me.MoveDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.MoveDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.MoveDownButton.Image = Nothing
        Me.MoveDownButton.Location = New System.Drawing.Point(3, 399)
        Me.MoveDownButton.Name = "Bajar"
        Me.MoveDownButton.PressedAppearance = Appearance7
        Me.MoveDownButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveDownButton.TabIndex = 85
        Me.MoveDownButton.Text = Nothing
        Me.MoveDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Appearance = Appearance1
        Me.MoveUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveUpButton.ConHover = True
        Me.MoveUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.MoveUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.MoveUpButton.Image = Nothing
        Me.MoveUpButton.Location = New System.Drawing.Point(3, 3)
        Me.MoveUpButton.Name = "Subir"
        Me.MoveUpButton.PressedAppearance = Appearance1
        Me.MoveUpButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveUpButton.TabIndex = 84
        Me.MoveUpButton.Text = Nothing
        Me.MoveUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.DocumentsGrid)
        Me.GridPanel.Location = New System.Drawing.Point(3, 4)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(965, 445)
        Me.GridPanel.TabIndex = 86
        '
        'DocumentsGrid
        '
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DocumentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Me.DocumentsGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Me.DocumentsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.ExtendedAutoDrag
        Me.DocumentsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DocumentsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DocumentsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentsGrid.Location = New System.Drawing.Point(3, 3)
        Me.DocumentsGrid.Name = "Documentos"
        Me.DocumentsGrid.Size = New System.Drawing.Size(957, 437)
        Me.DocumentsGrid.TabIndex = 0
        '
        'CalculatorControl
        '
        Me.CalculatorControl.AnguloGradienteTeclas = 40.0!
        Me.CalculatorControl.BackColor = System.Drawing.Color.Black
        Me.CalculatorControl.BackColorInterior = System.Drawing.Color.Maroon
        Me.CalculatorControl.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorControl.BordeExternoTeclas = 3
        Me.CalculatorControl.BordeInternoTeclas = 2
        Me.CalculatorControl.BorderColor = System.Drawing.Color.Black
        Me.CalculatorControl.BorderRadius = 0
        Me.CalculatorControl.BorderSize = 1
        Me.CalculatorControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorControl.CerosALaIzquierda = False
        Me.CalculatorControl.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.CalculatorControl.ColorTexto = System.Drawing.Color.Empty
        Me.CalculatorControl.EnabledTeclas = True
        Me.CalculatorControl.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorControl.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.CalculatorControl.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorControl.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.CalculatorControl.LabCal = ""
        Me.CalculatorControl.Location = New System.Drawing.Point(6, 13)
        Me.CalculatorControl.MargenDer = 3
        Me.CalculatorControl.MargenInf = 4
        Me.CalculatorControl.MargenIzq = 3
        Me.CalculatorControl.MargenSup = 3
        Me.CalculatorControl.Name = "Calcul"
        Me.CalculatorControl.PantallaHeight = 25
        Me.CalculatorControl.PantallaVisible = True
        Me.CalculatorControl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorControl.RadioTeclas = 4
        Me.CalculatorControl.SeparacionVerBtn = 0
        Me.CalculatorControl.SeparacionVerPant = 5
        Me.CalculatorControl.SeperacionHorBtn = 0
        Me.CalculatorControl.Size = New System.Drawing.Size(217, 246)
        Me.CalculatorControl.TabIndex = 0
        Me.CalculatorControl.TabStop = False
        Me.CalculatorControl.TamanyoSombraTeclas = 2
        '
        'ActionsPanel
        '
        Me.ActionsPanel.BackColor = System.Drawing.Color.White
        Me.ActionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionsPanel.Controls.Add(Me.ListTitleLabel)
        Me.ActionsPanel.Controls.Add(Me.PendingButton)
        Me.ActionsPanel.Controls.Add(Me.CollectedButton)
        Me.ActionsPanel.Controls.Add(Me.ExitButton)
        Me.ActionsPanel.Controls.Add(Me.DeliveriesOnAccountButton)
        Me.ActionsPanel.Controls.Add(Me.AssignDelivererButton)
        Me.ActionsPanel.Controls.Add(Me.CollectButton)
        Me.ActionsPanel.Controls.Add(Me.CancelPaymentButton)
        Me.ActionsPanel.Controls.Add(Me.DrawerButton)
        Me.ActionsPanel.Controls.Add(Me.ArrivalGroupBox)
        Me.ActionsPanel.Location = New System.Drawing.Point(3, 451)
        Me.ActionsPanel.Name = "Panel1"
        Me.ActionsPanel.Size = New System.Drawing.Size(1022, 280)
        Me.ActionsPanel.TabIndex = 87
        '
        'ListTitleLabel
        '
        Me.ListTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.Maroon
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ListTitleLabel.Appearance = Appearance4
        Me.ListTitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ListTitleLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ListTitleLabel.Location = New System.Drawing.Point(531, 16)
        Me.ListTitleLabel.Name = "Lista"
        Me.ListTitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListTitleLabel.Size = New System.Drawing.Size(458, 25)
        Me.ListTitleLabel.TabIndex = 117
        Me.ListTitleLabel.Text = "LISTA DOCUMENTOS PENDIENTES DE COBRO"
        '
        'PendingButton
        '
        Me.PendingButton.Appearance = Appearance10
        Me.PendingButton.BackColor = System.Drawing.Color.Transparent
        Me.PendingButton.ConHover = True
        Me.PendingButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PendingButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.PendingButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.PendingButton.Image = Nothing
        Me.PendingButton.Location = New System.Drawing.Point(531, 51)
        Me.PendingButton.Name = "Pendientes"
        Me.PendingButton.PressedAppearance = Appearance10
        Me.PendingButton.Size = New System.Drawing.Size(208, 42)
        Me.PendingButton.TabIndex = 116
        Me.PendingButton.Text = "Documentos Pendientes"
        Me.PendingButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PendingButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectedButton
        '
        Me.CollectedButton.Appearance = Appearance11
        Me.CollectedButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectedButton.ConHover = True
        Me.CollectedButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectedButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.CollectedButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectedButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.CollectedButton.Image = Nothing
        Me.CollectedButton.Location = New System.Drawing.Point(781, 51)
        Me.CollectedButton.Name = "Cobrados"
        Me.CollectedButton.PressedAppearance = Appearance11
        Me.CollectedButton.Size = New System.Drawing.Size(208, 42)
        Me.CollectedButton.TabIndex = 115
        Me.CollectedButton.Text = "Documentos Cobrados"
        Me.CollectedButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectedButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance12
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(781, 210)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance12
        Me.ExitButton.Size = New System.Drawing.Size(208, 42)
        Me.ExitButton.TabIndex = 114
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeliveriesOnAccountButton
        '
        Me.DeliveriesOnAccountButton.Appearance = Appearance16
        Me.DeliveriesOnAccountButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveriesOnAccountButton.ConHover = True
        Me.DeliveriesOnAccountButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeliveriesOnAccountButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DeliveriesOnAccountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveriesOnAccountButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.DeliveriesOnAccountButton.Image = Nothing
        Me.DeliveriesOnAccountButton.Location = New System.Drawing.Point(531, 157)
        Me.DeliveriesOnAccountButton.Name = "EntregasCta"
        Me.DeliveriesOnAccountButton.PressedAppearance = Appearance16
        Me.DeliveriesOnAccountButton.Size = New System.Drawing.Size(208, 42)
        Me.DeliveriesOnAccountButton.TabIndex = 113
        Me.DeliveriesOnAccountButton.Text = "Entregas a Cuenta y Liquidación"
        Me.DeliveriesOnAccountButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveriesOnAccountButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AssignDelivererButton
        '
        Me.AssignDelivererButton.Appearance = Appearance5
        Me.AssignDelivererButton.BackColor = System.Drawing.Color.Transparent
        Me.AssignDelivererButton.ConHover = True
        Me.AssignDelivererButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AssignDelivererButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.AssignDelivererButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignDelivererButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.AssignDelivererButton.Image = Nothing
        Me.AssignDelivererButton.Location = New System.Drawing.Point(781, 157)
        Me.AssignDelivererButton.Name = "AsignarRepartidor"
        Me.AssignDelivererButton.PressedAppearance = Appearance5
        Me.AssignDelivererButton.Size = New System.Drawing.Size(208, 42)
        Me.AssignDelivererButton.TabIndex = 112
        Me.AssignDelivererButton.Text = "Asignar Repartidor Selección"
        Me.AssignDelivererButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AssignDelivererButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CollectButton
        '
        Me.CollectButton.Appearance = Appearance6
        Me.CollectButton.BackColor = System.Drawing.Color.Transparent
        Me.CollectButton.ConHover = True
        Me.CollectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CollectButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.CollectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.CollectButton.Image = Nothing
        Me.CollectButton.Location = New System.Drawing.Point(531, 104)
        Me.CollectButton.Name = "Cobrar"
        Me.CollectButton.PressedAppearance = Appearance6
        Me.CollectButton.Size = New System.Drawing.Size(208, 42)
        Me.CollectButton.TabIndex = 111
        Me.CollectButton.Text = "Cobrar Selección"
        Me.CollectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CollectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelPaymentButton
        '
        Me.CancelPaymentButton.Appearance = Appearance8
        Me.CancelPaymentButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelPaymentButton.ConHover = True
        Me.CancelPaymentButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelPaymentButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.CancelPaymentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelPaymentButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.CancelPaymentButton.Image = Nothing
        Me.CancelPaymentButton.Location = New System.Drawing.Point(781, 104)
        Me.CancelPaymentButton.Name = "AnularPago"
        Me.CancelPaymentButton.PressedAppearance = Appearance8
        Me.CancelPaymentButton.Size = New System.Drawing.Size(208, 42)
        Me.CancelPaymentButton.TabIndex = 110
        Me.CancelPaymentButton.Text = "Anular Pago Selección"
        Me.CancelPaymentButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelPaymentButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DrawerButton
        '
        Me.DrawerButton.Appearance = Appearance13
        Me.DrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.DrawerButton.ConHover = True
        Me.DrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DrawerButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.DrawerButton.Image = Nothing
        Me.DrawerButton.Location = New System.Drawing.Point(531, 210)
        Me.DrawerButton.Name = "Cajon"
        Me.DrawerButton.PressedAppearance = Appearance13
        Me.DrawerButton.Size = New System.Drawing.Size(208, 42)
        Me.DrawerButton.TabIndex = 109
        Me.DrawerButton.Text = "Cajón"
        Me.DrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ArrivalGroupBox
        '
        Me.ArrivalGroupBox.Controls.Add(Me.AllShiftsButton)
        Me.ArrivalGroupBox.Controls.Add(Me.ActiveShiftButton)
        Me.ArrivalGroupBox.Controls.Add(Me.AssignTimeButton)
        Me.ArrivalGroupBox.Controls.Add(Me.Label3)
        Me.ArrivalGroupBox.Controls.Add(Me.ArrivalTitleLabel)
        Me.ArrivalGroupBox.Controls.Add(Me.SearchMinutesButton)
        Me.ArrivalGroupBox.Controls.Add(Me.CalculatorControl)
        Me.ArrivalGroupBox.Controls.Add(Me.MinutesValue)
        Me.ArrivalGroupBox.Controls.Add(Me.TimeValue)
        Me.ArrivalGroupBox.Controls.Add(Me.SearchTimeButton)
        Me.ArrivalGroupBox.Controls.Add(Me.Label2)
        Me.ArrivalGroupBox.Location = New System.Drawing.Point(8, 3)
        Me.ArrivalGroupBox.Name = "GroupBox1"
        Me.ArrivalGroupBox.Size = New System.Drawing.Size(481, 265)
        Me.ArrivalGroupBox.TabIndex = 1
        Me.ArrivalGroupBox.TabStop = False
        '
        'AllShiftsButton
        '
        Me.AllShiftsButton.Appearance = Appearance14
        Me.AllShiftsButton.BackColor = System.Drawing.Color.Transparent
        Me.AllShiftsButton.ConHover = True
        Me.AllShiftsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllShiftsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.AllShiftsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllShiftsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.AllShiftsButton.Image = Nothing
        Me.AllShiftsButton.Location = New System.Drawing.Point(351, 207)
        Me.AllShiftsButton.Name = "BotonTodosLosTurnos"
        Me.AllShiftsButton.PressedAppearance = Appearance14
        Me.AllShiftsButton.Size = New System.Drawing.Size(103, 42)
        Me.AllShiftsButton.TabIndex = 118
        Me.AllShiftsButton.Text = "Todos los Turnos"
        Me.AllShiftsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllShiftsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ActiveShiftButton
        '
        Me.ActiveShiftButton.Appearance = Appearance15
        Me.ActiveShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.ActiveShiftButton.ConHover = True
        Me.ActiveShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ActiveShiftButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ActiveShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.ActiveShiftButton.Image = Nothing
        Me.ActiveShiftButton.Location = New System.Drawing.Point(245, 207)
        Me.ActiveShiftButton.Name = "BotonTurnoActivo"
        Me.ActiveShiftButton.PressedAppearance = Appearance15
        Me.ActiveShiftButton.Size = New System.Drawing.Size(100, 42)
        Me.ActiveShiftButton.TabIndex = 117
        Me.ActiveShiftButton.Text = "Turno Activo"
        Me.ActiveShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActiveShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AssignTimeButton
        '
        Me.AssignTimeButton.Appearance = Appearance9
        Me.AssignTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.AssignTimeButton.ConHover = True
        Me.AssignTimeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AssignTimeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.AssignTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignTimeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.AssignTimeButton.Image = Nothing
        Me.AssignTimeButton.Location = New System.Drawing.Point(245, 139)
        Me.AssignTimeButton.Name = "AsignarHora"
        Me.AssignTimeButton.PressedAppearance = Appearance9
        Me.AssignTimeButton.Size = New System.Drawing.Size(209, 42)
        Me.AssignTimeButton.TabIndex = 110
        Me.AssignTimeButton.Text = "Asignar Hora Selección"
        Me.AssignTimeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AssignTimeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(245, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 113
        Me.Label3.Text = "MINUTOS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ArrivalTitleLabel
        '
        Me.ArrivalTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance17.BackColor = System.Drawing.Color.Maroon
        Appearance17.BackColor2 = System.Drawing.Color.White
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.BorderColor3DBase = System.Drawing.Color.Red
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 10.0!
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance17.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ArrivalTitleLabel.Appearance = Appearance17
        Me.ArrivalTitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ArrivalTitleLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ArrivalTitleLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrivalTitleLabel.Location = New System.Drawing.Point(226, 13)
        Me.ArrivalTitleLabel.Name = "UltraLabel1"
        Me.ArrivalTitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ArrivalTitleLabel.Size = New System.Drawing.Size(249, 25)
        Me.ArrivalTitleLabel.TabIndex = 84
        Me.ArrivalTitleLabel.Text = "ASIGNAR HORA DE LLEGADA"
        '
        'SearchMinutesButton
        '
        Me.SearchMinutesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchMinutesButton.CausesValidation = False
        Me.SearchMinutesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchMinutesButton.Location = New System.Drawing.Point(409, 101)
        Me.SearchMinutesButton.Name = "BuscarMinutos"
        Me.SearchMinutesButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchMinutesButton.TabIndex = 112
        Me.SearchMinutesButton.TabStop = False
        Me.SearchMinutesButton.Text = ". . ."
        Me.SearchMinutesButton.UseVisualStyleBackColor = False
        '
        'MinutesValue
        '
        Me.MinutesValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinutesValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesValue.Location = New System.Drawing.Point(324, 101)
        Me.MinutesValue.Name = "Minutos"
        Me.MinutesValue.Size = New System.Drawing.Size(79, 23)
        Me.MinutesValue.TabIndex = 111
        Me.MinutesValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinutesValue.Value = Nothing
        Me.MinutesValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.Larga
        Me.MinutesValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TimeValue
        '
        Me.TimeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeValue.Location = New System.Drawing.Point(324, 57)
        Me.TimeValue.Name = "Hora"
        Me.TimeValue.Size = New System.Drawing.Size(79, 23)
        Me.TimeValue.TabIndex = 106
        Me.TimeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimeValue.Value = Nothing
        Me.TimeValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.Larga
        Me.TimeValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchTimeButton
        '
        Me.SearchTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchTimeButton.CausesValidation = False
        Me.SearchTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTimeButton.Location = New System.Drawing.Point(409, 57)
        Me.SearchTimeButton.Name = "BuscarHora"
        Me.SearchTimeButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchTimeButton.TabIndex = 107
        Me.SearchTimeButton.TabStop = False
        Me.SearchTimeButton.Text = ". . ."
        Me.SearchTimeButton.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(245, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "HORA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SideButtonsPanel
        '
        Me.SideButtonsPanel.BackColor = System.Drawing.Color.White
        Me.SideButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SideButtonsPanel.Controls.Add(Me.MoveUpButton)
        Me.SideButtonsPanel.Controls.Add(Me.MoveDownButton)
        Me.SideButtonsPanel.Location = New System.Drawing.Point(972, 4)
        Me.SideButtonsPanel.Name = "Panel3"
        Me.SideButtonsPanel.Size = New System.Drawing.Size(53, 445)
        Me.SideButtonsPanel.TabIndex = 115
        '
        'HomeDeliveryCollectionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 736)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormTpvCobrosSD"
        Me.ShowInTaskbar = False
        Me.Text = "DOCUMENTOS PENDIENTES DE COBRO SERVICIO DOMICILIO"
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.DocumentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionsPanel.ResumeLayout(False)
        Me.ArrivalGroupBox.ResumeLayout(False)
        Me.SideButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MoveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents CalculatorControl As CapaUtil.zCalculadora
    Friend WithEvents ActionsPanel As System.Windows.Forms.Panel
    Friend WithEvents ArrivalGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ArrivalTitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SearchMinutesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MinutesValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AssignTimeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DrawerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SearchTimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TimeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveriesOnAccountButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AssignDelivererButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CollectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelPaymentButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SideButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents DocumentsGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ListTitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PendingButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CollectedButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ActiveShiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllShiftsButton As CapaUtil.TellaNoBotonSinFoco
End Class
