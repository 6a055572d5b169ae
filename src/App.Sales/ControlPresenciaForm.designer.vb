<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPresenciaForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.FechaTitle = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.EmpPresLabel = New System.Windows.Forms.Label
        Me.EntradaSalidaPanel = New System.Windows.Forms.Panel
        Me.ButtonsPanel = New System.Windows.Forms.Panel
        Me.CancelarButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AceptarDosButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.EntradaTitle = New System.Windows.Forms.Label
        Me.DownGridButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpGridButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EmpleadosPresentesGrid = New CapaUtil.TellaNoGrid
        Me.AccesoComentariosButton = New CapaUtil.TellaNoBotonClick
        Me.Calculadora = New CapaUtil.zCalculadora
        Me.SupervisorLabel = New System.Windows.Forms.Label
        Me.ComentarioBox = New System.Windows.Forms.Label
        Me.Fecha = New CapaUtil.TellaNoLabelFormat
        Me.PasswordBox = New System.Windows.Forms.Label
        Me.EmpleadoBox = New System.Windows.Forms.Label
        Me.HoraValue = New CapaUtil.TellaNoLabelFormat
        Me.BuscarComentarioButton = New CapaUtil.TellaNoBotonClick
        Me.BuscarPasswordButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BuscarEmpleadoButton = New CapaUtil.TellaNoBotonClick
        Me.EmpleadoValue = New CapaUtil.TellaNoLabelFormat
        Me.EmpleadoCaption = New System.Windows.Forms.Label
        Me.AceptarButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LimpiarPantallaButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco
        Me.StartupTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MostrarEmpleadosButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.EntradaSalidaPanel.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        CType(Me.EmpleadosPresentesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.MostrarEmpleadosButton)
        Me.PanelPie.Controls.Add(Me.AyudaButton)
        Me.PanelPie.Controls.Add(Me.SalirButton)
        Me.PanelPie.Controls.Add(Me.LimpiarPantallaButton)
        Me.PanelPie.Controls.Add(Me.AceptarButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 313)
        Me.PanelPie.Size = New System.Drawing.Size(874, 70)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(874, 383)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'FechaTitle
        '
        Me.FechaTitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaTitle.Location = New System.Drawing.Point(12, 11)
        Me.FechaTitle.Name = "Label1"
        Me.FechaTitle.Size = New System.Drawing.Size(91, 23)
        Me.FechaTitle.TabIndex = 68
        Me.FechaTitle.Text = "FECHA"
        Me.FechaTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(653, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 23)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "HORA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.EmpPresLabel)
        Me.MainPanel.Controls.Add(Me.EntradaSalidaPanel)
        Me.MainPanel.Controls.Add(Me.DownGridButton)
        Me.MainPanel.Controls.Add(Me.UpGridButton)
        Me.MainPanel.Controls.Add(Me.EmpleadosPresentesGrid)
        Me.MainPanel.Controls.Add(Me.AccesoComentariosButton)
        Me.MainPanel.Controls.Add(Me.Calculadora)
        Me.MainPanel.Controls.Add(Me.SupervisorLabel)
        Me.MainPanel.Controls.Add(Me.ComentarioBox)
        Me.MainPanel.Controls.Add(Me.FechaTitle)
        Me.MainPanel.Controls.Add(Me.Fecha)
        Me.MainPanel.Controls.Add(Me.PasswordBox)
        Me.MainPanel.Controls.Add(Me.Label2)
        Me.MainPanel.Controls.Add(Me.EmpleadoBox)
        Me.MainPanel.Controls.Add(Me.HoraValue)
        Me.MainPanel.Controls.Add(Me.BuscarComentarioButton)
        Me.MainPanel.Controls.Add(Me.BuscarPasswordButton)
        Me.MainPanel.Controls.Add(Me.Label4)
        Me.MainPanel.Controls.Add(Me.Label3)
        Me.MainPanel.Controls.Add(Me.BuscarEmpleadoButton)
        Me.MainPanel.Controls.Add(Me.EmpleadoValue)
        Me.MainPanel.Controls.Add(Me.EmpleadoCaption)
        Me.MainPanel.Location = New System.Drawing.Point(6, 6)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(860, 301)
        Me.MainPanel.TabIndex = 71
        '
        'EmpPresLabel
        '
        Me.EmpPresLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpPresLabel.Location = New System.Drawing.Point(21, 214)
        Me.EmpPresLabel.Name = "LabelEmpPres"
        Me.EmpPresLabel.Size = New System.Drawing.Size(82, 23)
        Me.EmpPresLabel.TabIndex = 123
        Me.EmpPresLabel.Text = "Emp. Pres."
        Me.EmpPresLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EmpPresLabel.Visible = False
        '
        'EntradaSalidaPanel
        '
        Me.EntradaSalidaPanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EntradaSalidaPanel.BackColor = System.Drawing.Color.White
        Me.EntradaSalidaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EntradaSalidaPanel.Controls.Add(Me.ButtonsPanel)
        Me.EntradaSalidaPanel.Controls.Add(Me.Label8)
        Me.EntradaSalidaPanel.Controls.Add(Me.Label6)
        Me.EntradaSalidaPanel.Controls.Add(Me.EntradaTitle)
        Me.EntradaSalidaPanel.Location = New System.Drawing.Point(677, 201)
        Me.EntradaSalidaPanel.Name = "PanelEntradaSalida"
        Me.EntradaSalidaPanel.Size = New System.Drawing.Size(874, 383)
        Me.EntradaSalidaPanel.TabIndex = 74
        Me.EntradaSalidaPanel.Visible = False
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonsPanel.Controls.Add(Me.CancelarButton)
        Me.ButtonsPanel.Controls.Add(Me.AceptarDosButton)
        Me.ButtonsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonsPanel.Location = New System.Drawing.Point(0, 296)
        Me.ButtonsPanel.Name = "Panel2"
        Me.ButtonsPanel.Size = New System.Drawing.Size(872, 85)
        Me.ButtonsPanel.TabIndex = 102
        '
        'CancelarButton
        '
        Me.CancelarButton.Appearance = Appearance1
        Me.CancelarButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelarButton.ConHover = True
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelarButton.Image = Nothing
        Me.CancelarButton.Location = New System.Drawing.Point(176, 22)
        Me.CancelarButton.Name = "Cancelar"
        Me.CancelarButton.PressedAppearance = Appearance1
        Me.CancelarButton.Size = New System.Drawing.Size(141, 40)
        Me.CancelarButton.TabIndex = 100
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AceptarDosButton
        '
        Me.AceptarDosButton.Appearance = Appearance2
        Me.AceptarDosButton.BackColor = System.Drawing.Color.Transparent
        Me.AceptarDosButton.ConHover = True
        Me.AceptarDosButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AceptarDosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarDosButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AceptarDosButton.Image = Nothing
        Me.AceptarDosButton.Location = New System.Drawing.Point(557, 22)
        Me.AceptarDosButton.Name = "AceptarDos"
        Me.AceptarDosButton.PressedAppearance = Appearance2
        Me.AceptarDosButton.Size = New System.Drawing.Size(141, 40)
        Me.AceptarDosButton.TabIndex = 101
        Me.AceptarDosButton.Text = "Aceptar"
        Me.AceptarDosButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AceptarDosButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(81, 223)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(712, 32)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "PEPITO LOS PALOTES"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(79, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(714, 139)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Conforme en efectuar la ENTRADA del dia 26/09/2002 a las 15:32"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntradaTitle
        '
        Me.EntradaTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EntradaTitle.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntradaTitle.ForeColor = System.Drawing.Color.White
        Me.EntradaTitle.Location = New System.Drawing.Point(3, 4)
        Me.EntradaTitle.Name = "Label5"
        Me.EntradaTitle.Size = New System.Drawing.Size(865, 54)
        Me.EntradaTitle.TabIndex = 0
        Me.EntradaTitle.Text = "ENTRADA"
        Me.EntradaTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DownGridButton
        '
        Me.DownGridButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DownGridButton.Appearance = Appearance3
        Me.DownGridButton.BackColor = System.Drawing.Color.Transparent
        Me.DownGridButton.ConHover = True
        Me.DownGridButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownGridButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.DownGridButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownGridButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownGridButton.Image = Nothing
        Me.DownGridButton.Location = New System.Drawing.Point(544, 246)
        Me.DownGridButton.Name = "BtnDownGrid"
        Me.DownGridButton.PressedAppearance = Appearance3
        Me.DownGridButton.Size = New System.Drawing.Size(42, 40)
        Me.DownGridButton.TabIndex = 121
        Me.DownGridButton.Text = Nothing
        Me.DownGridButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownGridButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        Me.DownGridButton.Visible = False
        '
        'UpGridButton
        '
        Me.UpGridButton.Appearance = Appearance4
        Me.UpGridButton.BackColor = System.Drawing.Color.Transparent
        Me.UpGridButton.ConHover = True
        Me.UpGridButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpGridButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.UpGridButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpGridButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpGridButton.Image = Nothing
        Me.UpGridButton.Location = New System.Drawing.Point(544, 214)
        Me.UpGridButton.Name = "BtnUpGrid"
        Me.UpGridButton.PressedAppearance = Appearance4
        Me.UpGridButton.Size = New System.Drawing.Size(42, 40)
        Me.UpGridButton.TabIndex = 120
        Me.UpGridButton.Text = Nothing
        Me.UpGridButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpGridButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        Me.UpGridButton.Visible = False
        '
        'EmpleadosPresentesGrid
        '
        Me.EmpleadosPresentesGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EmpleadosPresentesGrid.ArribaAbajo = False
        Me.EmpleadosPresentesGrid.AsignarLayoutEdicion = False
        Me.EmpleadosPresentesGrid.AsignarLayoutLectura = False
        Me.EmpleadosPresentesGrid.BloquearEdicion = False
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.Color.Black
        Me.EmpleadosPresentesGrid.DisplayLayout.Appearance = Appearance5
        UltraGridBand1.Indentation = 0
        Me.EmpleadosPresentesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.EmpleadosPresentesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.EmpleadosPresentesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmpleadosPresentesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.EmpleadosPresentesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.EmpleadosPresentesGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EmpleadosPresentesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.EmpleadosPresentesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.EmpleadosPresentesGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.EmpleadosPresentesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.EmpleadosPresentesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.EmpleadosPresentesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Red
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Appearance14.BackColor2 = System.Drawing.Color.SlateGray
        Appearance14.ForeColor = System.Drawing.Color.Black
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.Color.Azure
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.Lavender
        Appearance16.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EmpleadosPresentesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
        Me.EmpleadosPresentesGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.EmpleadosPresentesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Default
        Me.EmpleadosPresentesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.EmpleadosPresentesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.EmpleadosPresentesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.EmpleadosPresentesGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.EmpleadosPresentesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadosPresentesGrid.Location = New System.Drawing.Point(105, 214)
        Me.EmpleadosPresentesGrid.Name = "GridEmpleadosPresentes"
        Me.EmpleadosPresentesGrid.Size = New System.Drawing.Size(430, 72)
        Me.EmpleadosPresentesGrid.TabIndex = 118
        Me.EmpleadosPresentesGrid.TabStop = False
        Me.EmpleadosPresentesGrid.Visible = False
        '
        'AccesoComentariosButton
        '
        Me.AccesoComentariosButton.BackColor = System.Drawing.Color.Transparent
        Me.AccesoComentariosButton.CausesValidation = False
        Me.AccesoComentariosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccesoComentariosButton.Location = New System.Drawing.Point(592, 176)
        Me.AccesoComentariosButton.Name = "BtnAccesoComentarios"
        Me.AccesoComentariosButton.Size = New System.Drawing.Size(45, 22)
        Me.AccesoComentariosButton.TabIndex = 114
        Me.AccesoComentariosButton.TabStop = False
        Me.AccesoComentariosButton.Text = ">>>"
        Me.AccesoComentariosButton.UseVisualStyleBackColor = False
        '
        'Calculadora
        '
        Me.Calculadora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculadora.AnguloGradienteTeclas = 40.0!
        Me.Calculadora.BackColor = System.Drawing.Color.Black
        Me.Calculadora.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculadora.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculadora.BordeExternoTeclas = 3
        Me.Calculadora.BordeInternoTeclas = 2
        Me.Calculadora.BorderColor = System.Drawing.Color.Black
        Me.Calculadora.BorderRadius = 0
        Me.Calculadora.BorderSize = 1
        Me.Calculadora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculadora.CerosALaIzquierda = True
        Me.Calculadora.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculadora.ColorTexto = System.Drawing.Color.Empty
        Me.Calculadora.EnabledTeclas = True
        Me.Calculadora.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculadora.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculadora.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculadora.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculadora.LabCal = ""
        Me.Calculadora.Location = New System.Drawing.Point(648, 50)
        Me.Calculadora.MargenDer = 3
        Me.Calculadora.MargenInf = 4
        Me.Calculadora.MargenIzq = 3
        Me.Calculadora.MargenSup = 3
        Me.Calculadora.Name = "ZCalculadora1"
        Me.Calculadora.PantallaHeight = 25
        Me.Calculadora.PantallaVisible = True
        Me.Calculadora.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Calculadora.RadioTeclas = 4
        Me.Calculadora.SeparacionVerBtn = 0
        Me.Calculadora.SeparacionVerPant = 5
        Me.Calculadora.SeperacionHorBtn = 0
        Me.Calculadora.Size = New System.Drawing.Size(202, 236)
        Me.Calculadora.TabIndex = 0
        Me.Calculadora.TabStop = False
        Me.Calculadora.TamanyoSombraTeclas = 2
        '
        'SupervisorLabel
        '
        Me.SupervisorLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SupervisorLabel.BackColor = System.Drawing.Color.Black
        Me.SupervisorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SupervisorLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupervisorLabel.ForeColor = System.Drawing.Color.White
        Me.SupervisorLabel.Location = New System.Drawing.Point(226, 10)
        Me.SupervisorLabel.Name = "LblSuper"
        Me.SupervisorLabel.Size = New System.Drawing.Size(406, 24)
        Me.SupervisorLabel.TabIndex = 75
        Me.SupervisorLabel.Text = "SUPERVISOR"
        Me.SupervisorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SupervisorLabel.Visible = False
        '
        'ComentarioBox
        '
        Me.ComentarioBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComentarioBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComentarioBox.Location = New System.Drawing.Point(105, 176)
        Me.ComentarioBox.Name = "Comentario"
        Me.ComentarioBox.Size = New System.Drawing.Size(430, 22)
        Me.ComentarioBox.TabIndex = 113
        Me.ComentarioBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha.Location = New System.Drawing.Point(109, 11)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(91, 23)
        Me.Fecha.TabIndex = 67
        Me.Fecha.Text = "12/12/2008"
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fecha.Value = New Date(2008, 12, 12, 0, 0, 0, 0)
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'PasswordBox
        '
        Me.PasswordBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PasswordBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordBox.Location = New System.Drawing.Point(105, 136)
        Me.PasswordBox.Name = "PassWord"
        Me.PasswordBox.Size = New System.Drawing.Size(75, 22)
        Me.PasswordBox.TabIndex = 112
        Me.PasswordBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmpleadoBox
        '
        Me.EmpleadoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpleadoBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoBox.Location = New System.Drawing.Point(105, 99)
        Me.EmpleadoBox.Name = "Empleado"
        Me.EmpleadoBox.Size = New System.Drawing.Size(75, 22)
        Me.EmpleadoBox.TabIndex = 111
        Me.EmpleadoBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HoraValue
        '
        Me.HoraValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HoraValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HoraValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoraValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraValue.Location = New System.Drawing.Point(750, 11)
        Me.HoraValue.Name = "Hora"
        Me.HoraValue.Size = New System.Drawing.Size(91, 23)
        Me.HoraValue.TabIndex = 69
        Me.HoraValue.Text = "0:00:00"
        Me.HoraValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoraValue.Value = New Date(2008, 12, 12, 0, 0, 0, 0)
        Me.HoraValue.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.Larga
        Me.HoraValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarComentarioButton
        '
        Me.BuscarComentarioButton.BackColor = System.Drawing.Color.Transparent
        Me.BuscarComentarioButton.CausesValidation = False
        Me.BuscarComentarioButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarComentarioButton.Location = New System.Drawing.Point(541, 176)
        Me.BuscarComentarioButton.Name = "BuscarComentario"
        Me.BuscarComentarioButton.Size = New System.Drawing.Size(45, 22)
        Me.BuscarComentarioButton.TabIndex = 110
        Me.BuscarComentarioButton.TabStop = False
        Me.BuscarComentarioButton.Text = ". . ."
        Me.BuscarComentarioButton.UseVisualStyleBackColor = False
        '
        'BuscarPasswordButton
        '
        Me.BuscarPasswordButton.BackColor = System.Drawing.Color.Transparent
        Me.BuscarPasswordButton.CausesValidation = False
        Me.BuscarPasswordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarPasswordButton.Location = New System.Drawing.Point(186, 136)
        Me.BuscarPasswordButton.Name = "BuscarPassword"
        Me.BuscarPasswordButton.Size = New System.Drawing.Size(45, 22)
        Me.BuscarPasswordButton.TabIndex = 109
        Me.BuscarPasswordButton.TabStop = False
        Me.BuscarPasswordButton.Text = ". . ."
        Me.BuscarPasswordButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 23)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Comentario"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 23)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "PassWord"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuscarEmpleadoButton
        '
        Me.BuscarEmpleadoButton.BackColor = System.Drawing.Color.Transparent
        Me.BuscarEmpleadoButton.CausesValidation = False
        Me.BuscarEmpleadoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarEmpleadoButton.Location = New System.Drawing.Point(186, 99)
        Me.BuscarEmpleadoButton.Name = "BuscarEmpleado"
        Me.BuscarEmpleadoButton.Size = New System.Drawing.Size(45, 22)
        Me.BuscarEmpleadoButton.TabIndex = 103
        Me.BuscarEmpleadoButton.TabStop = False
        Me.BuscarEmpleadoButton.Text = ". . ."
        Me.BuscarEmpleadoButton.UseVisualStyleBackColor = False
        '
        'EmpleadoValue
        '
        Me.EmpleadoValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmpleadoValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpleadoValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoValue.Location = New System.Drawing.Point(237, 99)
        Me.EmpleadoValue.Name = "LabelEmpleado"
        Me.EmpleadoValue.Size = New System.Drawing.Size(349, 22)
        Me.EmpleadoValue.TabIndex = 102
        Me.EmpleadoValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmpleadoValue.Value = Nothing
        Me.EmpleadoValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'EmpleadoCaption
        '
        Me.EmpleadoCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoCaption.Location = New System.Drawing.Point(21, 99)
        Me.EmpleadoCaption.Name = "Label7"
        Me.EmpleadoCaption.Size = New System.Drawing.Size(78, 23)
        Me.EmpleadoCaption.TabIndex = 101
        Me.EmpleadoCaption.Text = "Empleado"
        Me.EmpleadoCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AceptarButton
        '
        Me.AceptarButton.Appearance = Appearance18
        Me.AceptarButton.BackColor = System.Drawing.Color.Transparent
        Me.AceptarButton.ConHover = True
        Me.AceptarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AceptarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AceptarButton.Image = Nothing
        Me.AceptarButton.Location = New System.Drawing.Point(729, 14)
        Me.AceptarButton.Name = "Aceptar"
        Me.AceptarButton.PressedAppearance = Appearance18
        Me.AceptarButton.Size = New System.Drawing.Size(126, 40)
        Me.AceptarButton.TabIndex = 102
        Me.AceptarButton.Text = "Aceptar"
        Me.AceptarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AceptarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LimpiarPantallaButton
        '
        Me.LimpiarPantallaButton.Appearance = Appearance19
        Me.LimpiarPantallaButton.BackColor = System.Drawing.Color.Transparent
        Me.LimpiarPantallaButton.ConHover = True
        Me.LimpiarPantallaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LimpiarPantallaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimpiarPantallaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LimpiarPantallaButton.Image = Nothing
        Me.LimpiarPantallaButton.Location = New System.Drawing.Point(551, 14)
        Me.LimpiarPantallaButton.Name = "LimpiarPantalla"
        Me.LimpiarPantallaButton.PressedAppearance = Appearance19
        Me.LimpiarPantallaButton.Size = New System.Drawing.Size(126, 40)
        Me.LimpiarPantallaButton.TabIndex = 101
        Me.LimpiarPantallaButton.Text = "Limpiar Pantalla"
        Me.LimpiarPantallaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LimpiarPantallaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance20
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(370, 14)
        Me.SalirButton.Name = "Salir"
        Me.SalirButton.PressedAppearance = Appearance20
        Me.SalirButton.Size = New System.Drawing.Size(126, 40)
        Me.SalirButton.TabIndex = 99
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance21
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(192, 14)
        Me.AyudaButton.Name = "Ayuda"
        Me.AyudaButton.PressedAppearance = Appearance21
        Me.AyudaButton.Size = New System.Drawing.Size(126, 40)
        Me.AyudaButton.TabIndex = 98
        Me.AyudaButton.Text = "Ayuda"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'StartupTimer
        '
        Me.StartupTimer.Enabled = True
        '
        'MostrarEmpleadosButton
        '
        Me.MostrarEmpleadosButton.Appearance = Appearance22
        Me.MostrarEmpleadosButton.BackColor = System.Drawing.Color.Transparent
        Me.MostrarEmpleadosButton.ConHover = True
        Me.MostrarEmpleadosButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MostrarEmpleadosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MostrarEmpleadosButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.MostrarEmpleadosButton.Image = Nothing
        Me.MostrarEmpleadosButton.Location = New System.Drawing.Point(19, 14)
        Me.MostrarEmpleadosButton.Name = "MostrarEmpleadosPresentes"
        Me.MostrarEmpleadosButton.PressedAppearance = Appearance22
        Me.MostrarEmpleadosButton.Size = New System.Drawing.Size(126, 40)
        Me.MostrarEmpleadosButton.TabIndex = 103
        Me.MostrarEmpleadosButton.Text = "Mostrar Emp. Pres."
        Me.MostrarEmpleadosButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MostrarEmpleadosButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.MostrarEmpleadosButton.Visible = False
        '
        'ControlPresenciaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 383)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormControlPresencia"
        Me.ShowInTaskbar = False
        Me.Text = "CONTROL DE PRESENCIA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.EntradaSalidaPanel.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        CType(Me.EmpleadosPresentesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Fecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HoraValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents BuscarEmpleadoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EmpleadoValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmpleadoCaption As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AceptarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LimpiarPantallaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EntradaSalidaPanel As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EntradaTitle As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AceptarDosButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ComentarioBox As System.Windows.Forms.Label
    Friend WithEvents PasswordBox As System.Windows.Forms.Label
    Friend WithEvents EmpleadoBox As System.Windows.Forms.Label
    Friend WithEvents BuscarComentarioButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents BuscarPasswordButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Calculadora As CapaUtil.zCalculadora
    Friend WithEvents StartupTimer As System.Windows.Forms.Timer
    Friend WithEvents SupervisorLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents AccesoComentariosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents EmpleadosPresentesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DownGridButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpGridButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MostrarEmpleadosButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmpPresLabel As System.Windows.Forms.Label
End Class
