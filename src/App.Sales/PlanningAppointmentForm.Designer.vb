<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlanningAppointmentForm
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "
    ' Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ' NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    ' Puede modificarse utilizando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlanningAppointmentForm))
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim TabNuevaCita As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
		Dim PanelBaseFormTactil As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
		Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim DateTimeFilter2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
		Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodPlanning")
		Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinHorario")
		Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LinServicioEmpleado")
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodArticulo")
		Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.KeypadTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
		Me.ArticlesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
		Me.ClearAllArticlesButton = New System.Windows.Forms.Button()
		Me.ClearArticleButton = New System.Windows.Forms.Button()
		Me.SearchArticleButton = New System.Windows.Forms.Button()
		Me.PluFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
		Me.CustomerCodeLabel = New System.Windows.Forms.Label()
		Me.CustomerNameLabel = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.StartHourLabel = New System.Windows.Forms.Label()
		Me.DateLabel = New System.Windows.Forms.Label()
		Me.DescripcionLabel = New System.Windows.Forms.Label()
		Me.StartTimeCombo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
		Me.AppointmentSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.PlanningData = New CapaDatos.DsPlanning()
		Me.ScheduleSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.PlanningSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ServiceCombo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
		Me.ServiceSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.EndTimeCombo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
		Me.EndScheduleSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.AppointmentArticlesSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
		Me.AppointmentTitleButton = New System.Windows.Forms.ToolStripButton()
		Me.AppointmentDescriptionLabel = New System.Windows.Forms.ToolStripLabel()
		Me.CustomerGroupBox = New System.Windows.Forms.GroupBox()
		Me.ClearCustomerButton = New System.Windows.Forms.Button()
		Me.CustomerSearchButton = New System.Windows.Forms.Button()
		Me.CodCliente = New System.Windows.Forms.Label()
		Me.DetailsPanel = New System.Windows.Forms.Panel()
		Me.TimePanel = New System.Windows.Forms.Panel()
		Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
		Me.SharedTabsPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
		Me.BottomPanel = New System.Windows.Forms.Panel()
		Me.SmsButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.MailButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.DepartmentsPluContainer = New CapaUtil.zContenedorPLUs()
		Me.PluContainer = New CapaUtil.zContenedorPLUs()
		Me.Keypad = New CapaUtil.zTecladoTactil()
		Me.DescripcionTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
		Me.FechaTellaNoEditorFecha = New CapaUtil.TellaNoEditorFecha()
		Me.CustomerNameEditor = New CapaUtil.TellaNoEditorTexto()
		Me.AppointmentArticlesGrid = New CapaUtil.TellaNoGrid()
		Me.Calculator = New CapaUtil.zCalculadora()
		Me.KeypadTabPage.SuspendLayout()
		Me.ArticlesTabPage.SuspendLayout()
		Me.PluFlowPanel.SuspendLayout()
		CType(Me.StartTimeCombo,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.AppointmentSource,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.PlanningData,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.ScheduleSource,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.PlanningSource,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.ServiceCombo,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.ServiceSource,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.EndTimeCombo,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.EndScheduleSource,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.AppointmentArticlesSource,System.ComponentModel.ISupportInitialize).BeginInit
		Me.MainToolStrip.SuspendLayout
		Me.CustomerGroupBox.SuspendLayout
		Me.DetailsPanel.SuspendLayout
		Me.TimePanel.SuspendLayout
		CType(Me.MainTabControl,System.ComponentModel.ISupportInitialize).BeginInit
		Me.MainTabControl.SuspendLayout
		Me.BottomPanel.SuspendLayout
		CType(Me.DescripcionTellaNoEditorTexto,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.FechaTellaNoEditorFecha,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.CustomerNameEditor,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.AppointmentArticlesGrid,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'UltraTabPageControl2
		'
		Me.KeypadTabPage.Controls.Add(Me.Keypad)
		Me.KeypadTabPage.Location = New System.Drawing.Point(2, 2)
		Me.KeypadTabPage.Name = "UltraTabPageControl2"
		Me.KeypadTabPage.Size = New System.Drawing.Size(949, 384)
		'
		'UltraTabPageControl1
		'
		Me.ArticlesTabPage.Controls.Add(Me.ClearAllArticlesButton)
		Me.ArticlesTabPage.Controls.Add(Me.ClearArticleButton)
		Me.ArticlesTabPage.Controls.Add(Me.SearchArticleButton)
		Me.ArticlesTabPage.Controls.Add(Me.PluFlowPanel)
		Me.ArticlesTabPage.Location = New System.Drawing.Point(-10000, -10000)
		Me.ArticlesTabPage.Name = "UltraTabPageControl1"
		Me.ArticlesTabPage.Size = New System.Drawing.Size(949, 384)
		'
		'ButtonArticulosBorrarTodo
		'
		Me.ClearAllArticlesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ClearAllArticlesButton.Location = New System.Drawing.Point(837, 278)
		Me.ClearAllArticlesButton.Name = "ButtonArticulosBorrarTodo"
		Me.ClearAllArticlesButton.Size = New System.Drawing.Size(106, 78)
		Me.ClearAllArticlesButton.TabIndex = 78
		Me.ClearAllArticlesButton.TabStop = false
		Me.ClearAllArticlesButton.Text = "Borrar"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Todo"
		Me.ClearAllArticlesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.ClearAllArticlesButton.UseVisualStyleBackColor = true
		'
		'ButtonArticuloBorrar
		'
		Me.ClearArticleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ClearArticleButton.Location = New System.Drawing.Point(837, 148)
		Me.ClearArticleButton.Name = "ButtonArticuloBorrar"
		Me.ClearArticleButton.Size = New System.Drawing.Size(106, 78)
		Me.ClearArticleButton.TabIndex = 77
		Me.ClearArticleButton.TabStop = false
		Me.ClearArticleButton.Text = "Borrar"
		Me.ClearArticleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.ClearArticleButton.UseVisualStyleBackColor = true
		'
		'ButtonArticuloBuscar
		'
		Me.SearchArticleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SearchArticleButton.Location = New System.Drawing.Point(837, 24)
		Me.SearchArticleButton.Name = "ButtonArticuloBuscar"
		Me.SearchArticleButton.Size = New System.Drawing.Size(106, 78)
		Me.SearchArticleButton.TabIndex = 76
		Me.SearchArticleButton.TabStop = false
		Me.SearchArticleButton.Text = "Buscar"
		Me.SearchArticleButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.SearchArticleButton.UseVisualStyleBackColor = true
		'
		'FlowLayoutPanel1
		'
		Me.PluFlowPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.PluFlowPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.PluFlowPanel.Controls.Add(Me.DepartmentsPluContainer)
		Me.PluFlowPanel.Controls.Add(Me.PluContainer)
		Me.PluFlowPanel.Location = New System.Drawing.Point(3, 1)
		Me.PluFlowPanel.Name = "FlowLayoutPanel1"
		Me.PluFlowPanel.Size = New System.Drawing.Size(828, 382)
		Me.PluFlowPanel.TabIndex = 53
		'
		'CodClienteLabel
		'
		Me.CustomerCodeLabel.AutoSize = true
		Me.CustomerCodeLabel.Location = New System.Drawing.Point(6, 28)
		Me.CustomerCodeLabel.Name = "CodClienteLabel"
		Me.CustomerCodeLabel.Size = New System.Drawing.Size(62, 18)
		Me.CustomerCodeLabel.TabIndex = 70
		Me.CustomerCodeLabel.Text = "Código"
		'
		'NombreClienteLabel
		'
		Me.CustomerNameLabel.AutoSize = true
		Me.CustomerNameLabel.Location = New System.Drawing.Point(6, 65)
		Me.CustomerNameLabel.Name = "NombreClienteLabel"
		Me.CustomerNameLabel.Size = New System.Drawing.Size(68, 18)
		Me.CustomerNameLabel.TabIndex = 71
		Me.CustomerNameLabel.Text = "Nombre"
		'
		'Label2
		'
		Me.Label2.AutoSize = true
		Me.Label2.Location = New System.Drawing.Point(5, 82)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(86, 18)
		Me.Label2.TabIndex = 77
		Me.Label2.Text = "Hora Final"
		'
		'Label1
		'
		Me.StartHourLabel.AutoSize = true
		Me.StartHourLabel.Location = New System.Drawing.Point(5, 56)
		Me.StartHourLabel.Name = "Label1"
		Me.StartHourLabel.Size = New System.Drawing.Size(93, 18)
		Me.StartHourLabel.TabIndex = 76
		Me.StartHourLabel.Text = "Hora Inicial"
		'
		'FechaLabel
		'
		Me.DateLabel.AutoSize = true
		Me.DateLabel.Location = New System.Drawing.Point(5, 31)
		Me.DateLabel.Name = "FechaLabel"
		Me.DateLabel.Size = New System.Drawing.Size(54, 18)
		Me.DateLabel.TabIndex = 74
		Me.DateLabel.Text = "Fecha"
		'
		'DescripcionLabel
		'
		Me.DescripcionLabel.AutoSize = true
		Me.DescripcionLabel.Location = New System.Drawing.Point(15, 221)
		Me.DescripcionLabel.Name = "DescripcionLabel"
		Me.DescripcionLabel.Size = New System.Drawing.Size(98, 18)
		Me.DescripcionLabel.TabIndex = 72
		Me.DescripcionLabel.Text = "Descripción"
		'
		'HoraIniUltraComboEditor
		'
		Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Appearance1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.StartTimeCombo.Appearance = Appearance1
		Me.StartTimeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "LinHorario", true))
		Me.StartTimeCombo.DataSource = Me.ScheduleSource
		Me.StartTimeCombo.DisplayMember = "Descripcion"
		Me.StartTimeCombo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
		Me.StartTimeCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
		Me.StartTimeCombo.Location = New System.Drawing.Point(112, 53)
		Me.StartTimeCombo.Name = "HoraIniUltraComboEditor"
		Me.StartTimeCombo.ReadOnly = true
		Me.StartTimeCombo.Size = New System.Drawing.Size(105, 26)
		Me.StartTimeCombo.TabIndex = 49
		Me.StartTimeCombo.ValueMember = "Linea"
		'
		'Planning_CitaBindingSource
		'
		Me.AppointmentSource.DataMember = "Planning_Cita"
		Me.AppointmentSource.DataSource = Me.PlanningData
		'
		'DsPlanning
		'
		Me.PlanningData.DataSetName = "DsPlanning"
		Me.PlanningData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'HorarioBindingSource
		'
		Me.ScheduleSource.DataMember = "FK_Planning_Horario_Planning"
		Me.ScheduleSource.DataSource = Me.PlanningSource
		'
		'PlanningBindingSource
		'
		Me.PlanningSource.DataMember = "Planning"
		Me.PlanningSource.DataSource = Me.PlanningData
		'
		'ServicioUltraComboEditor
		'
		Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
		Appearance2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
		Appearance2.BorderColor = System.Drawing.Color.Black
		Appearance2.ForeColor = System.Drawing.Color.Black
		Appearance2.ForeColorDisabled = System.Drawing.Color.Black
		Me.ServiceCombo.Appearance = Appearance2
		Me.ServiceCombo.AutoSize = false
		Me.ServiceCombo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.ServiceCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "LinServicioEmpleado", true))
		Me.ServiceCombo.DataSource = Me.ServiceSource
		Me.ServiceCombo.DisplayMember = "Descripcion"
		Me.ServiceCombo.Dock = System.Windows.Forms.DockStyle.Top
		Me.ServiceCombo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
		Me.ServiceCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
		Me.ServiceCombo.Location = New System.Drawing.Point(0, 0)
		Me.ServiceCombo.Name = "ServicioUltraComboEditor"
		Me.ServiceCombo.ReadOnly = true
		Me.ServiceCombo.Size = New System.Drawing.Size(218, 26)
		Me.ServiceCombo.TabIndex = 52
		Me.ServiceCombo.ValueMember = "Linea"
		'
		'Servicios_EmpleadosBindingSource
		'
		Me.ServiceSource.DataMember = "FK_Planning_Servicios_Empleados_Planning"
		Me.ServiceSource.DataSource = Me.PlanningSource
		'
		'HoraFinUltraComboEditor
		'
		Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Appearance3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Appearance3.ForeColorDisabled = System.Drawing.Color.Black
		Me.EndTimeCombo.Appearance = Appearance3
		Me.EndTimeCombo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "LinHorarioFin", true))
		Me.EndTimeCombo.DataSource = Me.EndScheduleSource
		Me.EndTimeCombo.DisplayMember = "Descripcion"
		Me.EndTimeCombo.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
		Me.EndTimeCombo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
		Me.EndTimeCombo.Location = New System.Drawing.Point(112, 79)
		Me.EndTimeCombo.Name = "HoraFinUltraComboEditor"
		Me.EndTimeCombo.ReadOnly = true
		Me.EndTimeCombo.Size = New System.Drawing.Size(105, 26)
		Me.EndTimeCombo.TabIndex = 50
		Me.EndTimeCombo.ValueMember = "Linea"
		'
		'HorarioBindingSourceFin
		'
		Me.EndScheduleSource.DataMember = "FK_Planning_Horario_Planning"
		Me.EndScheduleSource.DataSource = Me.PlanningSource
		'
		'Planning_Cita_ArticuloBindingSource
		'
		Me.AppointmentArticlesSource.DataMember = "FK_Planning_Cita_Articulo_Planning_Cita"
		Me.AppointmentArticlesSource.DataSource = Me.AppointmentSource
		'
		'ToolStripPrincipal
		'
		Me.MainToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer))
		Me.MainToolStrip.CanOverflow = false
		Me.MainToolStrip.Font = New System.Drawing.Font("Segoe UI", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppointmentTitleButton, Me.AppointmentDescriptionLabel})
		Me.MainToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
		Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
		Me.MainToolStrip.Name = "ToolStripPrincipal"
		Me.MainToolStrip.Size = New System.Drawing.Size(1018, 40)
		Me.MainToolStrip.TabIndex = 61
		Me.MainToolStrip.Text = "ToolStrip1"
		'
		'ToolStripButtonTituloCita
		'
		Me.AppointmentTitleButton.AutoSize = false
		Me.AppointmentTitleButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(130,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.AppointmentTitleButton.Image = My.Resources.Resources.back_executive_img
		Me.AppointmentTitleButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.AppointmentTitleButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.AppointmentTitleButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.AppointmentTitleButton.Margin = New System.Windows.Forms.Padding(2)
		Me.AppointmentTitleButton.Name = "ToolStripButtonTituloCita"
		Me.AppointmentTitleButton.Size = New System.Drawing.Size(200, 36)
		Me.AppointmentTitleButton.Text = "Cita "
		'
		'ToolStripButtonDescPlanning
		'
		Me.AppointmentDescriptionLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.AppointmentDescriptionLabel.AutoSize = false
		Me.AppointmentDescriptionLabel.BackColor = System.Drawing.Color.White
		Me.AppointmentDescriptionLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.AppointmentDescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(130,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.AppointmentDescriptionLabel.Image = CType(resources.GetObject("ToolStripButtonDescPlanning.Image"),System.Drawing.Image)
		Me.AppointmentDescriptionLabel.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.AppointmentDescriptionLabel.Name = "ToolStripButtonDescPlanning"
		Me.AppointmentDescriptionLabel.Size = New System.Drawing.Size(400, 37)
		Me.AppointmentDescriptionLabel.Text = "Desc Planning"
		'
		'GroupBox1
		'
		Me.CustomerGroupBox.Controls.Add(Me.ClearCustomerButton)
		Me.CustomerGroupBox.Controls.Add(Me.CustomerSearchButton)
		Me.CustomerGroupBox.Controls.Add(Me.CodCliente)
		Me.CustomerGroupBox.Controls.Add(Me.CustomerCodeLabel)
		Me.CustomerGroupBox.Controls.Add(Me.CustomerNameEditor)
		Me.CustomerGroupBox.Controls.Add(Me.CustomerNameLabel)
		Me.CustomerGroupBox.Location = New System.Drawing.Point(12, 113)
		Me.CustomerGroupBox.Name = "GroupBox1"
		Me.CustomerGroupBox.Size = New System.Drawing.Size(465, 98)
		Me.CustomerGroupBox.TabIndex = 74
		Me.CustomerGroupBox.TabStop = false
		Me.CustomerGroupBox.Text = "Cliente"
		'
		'ButtonClienteBorrar
		'
		Me.ClearCustomerButton.Location = New System.Drawing.Point(295, 23)
		Me.ClearCustomerButton.Name = "ButtonClienteBorrar"
		Me.ClearCustomerButton.Size = New System.Drawing.Size(105, 29)
		Me.ClearCustomerButton.TabIndex = 76
		Me.ClearCustomerButton.TabStop = false
		Me.ClearCustomerButton.Text = "Borrar"
		Me.ClearCustomerButton.UseVisualStyleBackColor = true
		'
		'ButtonClienteBuscar
		'
		Me.CustomerSearchButton.Location = New System.Drawing.Point(214, 23)
		Me.CustomerSearchButton.Name = "ButtonClienteBuscar"
		Me.CustomerSearchButton.Size = New System.Drawing.Size(75, 29)
		Me.CustomerSearchButton.TabIndex = 75
		Me.CustomerSearchButton.TabStop = false
		Me.CustomerSearchButton.Text = "..."
		Me.CustomerSearchButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.CustomerSearchButton.UseVisualStyleBackColor = true
		'
		'CodCliente
		'
		Me.CodCliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.CodCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.CodCliente.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AppointmentSource, "CodCliente", true))
		Me.CodCliente.Location = New System.Drawing.Point(108, 23)
		Me.CodCliente.Name = "CodCliente"
		Me.CodCliente.Size = New System.Drawing.Size(100, 29)
		Me.CodCliente.TabIndex = 73
		Me.CodCliente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel1
		'
		Me.DetailsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DetailsPanel.Controls.Add(Me.DescripcionTellaNoEditorTexto)
		Me.DetailsPanel.Controls.Add(Me.TimePanel)
		Me.DetailsPanel.Controls.Add(Me.CustomerGroupBox)
		Me.DetailsPanel.Controls.Add(Me.AppointmentArticlesGrid)
		Me.DetailsPanel.Controls.Add(Me.DescripcionLabel)
		Me.DetailsPanel.Location = New System.Drawing.Point(3, 44)
		Me.DetailsPanel.Name = "Panel1"
		Me.DetailsPanel.Size = New System.Drawing.Size(782, 255)
		Me.DetailsPanel.TabIndex = 76
		'
		'Panel2
		'
		Me.TimePanel.BackColor = System.Drawing.Color.White
		Me.TimePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TimePanel.Controls.Add(Me.ServiceCombo)
		Me.TimePanel.Controls.Add(Me.Label2)
		Me.TimePanel.Controls.Add(Me.EndTimeCombo)
		Me.TimePanel.Controls.Add(Me.StartHourLabel)
		Me.TimePanel.Controls.Add(Me.StartTimeCombo)
		Me.TimePanel.Controls.Add(Me.DateLabel)
		Me.TimePanel.Controls.Add(Me.FechaTellaNoEditorFecha)
		Me.TimePanel.Location = New System.Drawing.Point(129, 4)
		Me.TimePanel.Name = "Panel2"
		Me.TimePanel.Size = New System.Drawing.Size(220, 109)
		Me.TimePanel.TabIndex = 78
		'
		'UltraPestanya1
		'
		Appearance12.BackColor = System.Drawing.Color.Tan
		Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
		Appearance12.BackColorAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Me.MainTabControl.ActiveTabAppearance = Appearance12
		Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
		Appearance13.BackColorAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance13.ThemedElementAlpha = CType(3,Infragistics.Win.Alpha)
		Me.MainTabControl.Appearance = Appearance13
		Me.MainTabControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
		Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(211,Byte),Integer), CType(CType(181,Byte),Integer), CType(CType(141,Byte),Integer))
		Appearance14.BackColorAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance14.BorderAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance14.ForegroundAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance14.ImageBackgroundAlpha = CType(2,Infragistics.Win.Alpha)
		Appearance14.ThemedElementAlpha = CType(3,Infragistics.Win.Alpha)
		Me.MainTabControl.ClientAreaAppearance = Appearance14
		Me.MainTabControl.Controls.Add(Me.SharedTabsPage)
		Me.MainTabControl.Controls.Add(Me.ArticlesTabPage)
		Me.MainTabControl.Controls.Add(Me.KeypadTabPage)
		Me.MainTabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MainTabControl.Location = New System.Drawing.Point(3, 309)
		Me.MainTabControl.Name = "UltraPestanya1"
		Me.MainTabControl.SharedControlsPage = Me.SharedTabsPage
		Me.MainTabControl.ShowPartialTabs = Infragistics.Win.DefaultableBoolean.[False]
		Me.MainTabControl.ShowToolTips = false
		Me.MainTabControl.Size = New System.Drawing.Size(1015, 388)
		Me.MainTabControl.SupportThemes = false
		Appearance15.BackColorAlpha = CType(3,Infragistics.Win.Alpha)
		Me.MainTabControl.TabHeaderAreaAppearance = Appearance15
		Me.MainTabControl.TabIndex = 78
		Me.MainTabControl.TabLayoutStyle = CType(2,Infragistics.Win.UltraWinTabs.TabLayoutStyle)
		Me.MainTabControl.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.RightTop
		Me.MainTabControl.TabPadding = New System.Drawing.Size(10, 47)
		TabNuevaCita.Key = "Teclado"
		TabNuevaCita.TabPage = Me.KeypadTabPage
		TabNuevaCita.Text = "Teclado"
		PanelBaseFormTactil.Key = "Articulos"
		PanelBaseFormTactil.TabPage = Me.ArticlesTabPage
		PanelBaseFormTactil.Text = "Artículos"
		Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {TabNuevaCita, PanelBaseFormTactil})
		Me.MainTabControl.TabSize = New System.Drawing.Size(0, 60)
		Me.MainTabControl.TabsPerRow = 2
		Me.MainTabControl.TabStop = false
		Me.MainTabControl.TextOrientation = CType(2,Infragistics.Win.UltraWinTabs.TextOrientation)
		Me.MainTabControl.TextRenderingMode = CType(2,Infragistics.Win.TextRenderingMode)
		'
		'UltraTabSharedControlsPage1
		'
		Me.SharedTabsPage.Location = New System.Drawing.Point(-10000, -10000)
		Me.SharedTabsPage.Name = "UltraTabSharedControlsPage1"
		Me.SharedTabsPage.Size = New System.Drawing.Size(949, 384)
		'
		'Panel3
		'
		Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer))
		Me.BottomPanel.Controls.Add(Me.SmsButton)
		Me.BottomPanel.Controls.Add(Me.MailButton)
		Me.BottomPanel.Controls.Add(Me.AcceptButton)
		Me.BottomPanel.Controls.Add(Me.CancelButton)
		Me.BottomPanel.Controls.Add(Me.PrintButton)
		Me.BottomPanel.Location = New System.Drawing.Point(-11, 701)
		Me.BottomPanel.Name = "Panel3"
		Me.BottomPanel.Size = New System.Drawing.Size(1041, 64)
		Me.BottomPanel.TabIndex = 86
		'
		'ButtonSMS
		'
		Me.SmsButton.Appearance = Appearance41
		Me.SmsButton.BackColor = System.Drawing.Color.Transparent
		Me.SmsButton.ConHover = true
		Me.SmsButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.SmsButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SmsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.SmsButton.Image = Nothing
		Me.SmsButton.Location = New System.Drawing.Point(113, 11)
		Me.SmsButton.Name = "ButtonSMS"
		Me.SmsButton.PressedAppearance = Appearance41
		Me.SmsButton.Size = New System.Drawing.Size(142, 40)
		Me.SmsButton.TabIndex = 82
		Me.SmsButton.TabStop = false
		Me.SmsButton.Text = "SMS"
		Me.SmsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SmsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'Mail
		'
		Me.MailButton.Appearance = Appearance42
		Me.MailButton.BackColor = System.Drawing.Color.Transparent
		Me.MailButton.ConHover = true
		Me.MailButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.MailButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MailButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.MailButton.Image = Nothing
		Me.MailButton.Location = New System.Drawing.Point(283, 11)
		Me.MailButton.Name = "Mail"
		Me.MailButton.PressedAppearance = Appearance42
		Me.MailButton.Size = New System.Drawing.Size(142, 40)
		Me.MailButton.TabIndex = 84
		Me.MailButton.TabStop = false
		Me.MailButton.Text = "E-Mail"
		Me.MailButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.MailButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'ButtonAceptar
		'
		Me.AcceptButton.Appearance = Appearance43
		Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
		Me.AcceptButton.ConHover = true
		Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
		Me.AcceptButton.Image = Nothing
		Me.AcceptButton.Location = New System.Drawing.Point(793, 11)
		Me.AcceptButton.Name = "ButtonAceptar"
		Me.AcceptButton.PressedAppearance = Appearance43
		Me.AcceptButton.Size = New System.Drawing.Size(142, 40)
		Me.AcceptButton.TabIndex = 63
		Me.AcceptButton.TabStop = false
		Me.AcceptButton.Text = "Aceptar"
		Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
		'
		'ButtonCancelar
		'
		Me.CancelButton.Appearance = Appearance44
		Me.CancelButton.BackColor = System.Drawing.Color.Transparent
		Me.CancelButton.ConHover = true
		Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.CancelButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
		Me.CancelButton.Image = Nothing
		Me.CancelButton.Location = New System.Drawing.Point(623, 11)
		Me.CancelButton.Name = "ButtonCancelar"
		Me.CancelButton.PressedAppearance = Appearance44
		Me.CancelButton.Size = New System.Drawing.Size(142, 40)
		Me.CancelButton.TabIndex = 64
		Me.CancelButton.TabStop = false
		Me.CancelButton.Text = "Cancelar"
		Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
		'
		'ButtonImprimir
		'
		Me.PrintButton.Appearance = Appearance45
		Me.PrintButton.BackColor = System.Drawing.Color.Transparent
		Me.PrintButton.ConHover = true
		Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.PrintButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
		Me.PrintButton.Image = Nothing
		Me.PrintButton.Location = New System.Drawing.Point(453, 11)
		Me.PrintButton.Name = "ButtonImprimir"
		Me.PrintButton.PressedAppearance = Appearance45
		Me.PrintButton.Size = New System.Drawing.Size(142, 40)
		Me.PrintButton.TabIndex = 80
		Me.PrintButton.TabStop = false
		Me.PrintButton.Text = "Imprimir"
		Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
		'
		'Departamentos
		'
		Me.DepartmentsPluContainer.BackColorInterior = System.Drawing.Color.Teal
		Me.DepartmentsPluContainer.BorderColor = System.Drawing.Color.Black
		Me.DepartmentsPluContainer.BorderRadius = 0
		Me.DepartmentsPluContainer.BorderSize = 1
		Me.DepartmentsPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.DepartmentsPluContainer.ColorBordePLUs = System.Drawing.Color.Black
		Me.DepartmentsPluContainer.ColorDegradadoPLUs = false
		Me.DepartmentsPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
		Me.DepartmentsPluContainer.ImagenPluHeight = 75
		Me.DepartmentsPluContainer.ImagenPluWidth = 75
		Me.DepartmentsPluContainer.Location = New System.Drawing.Point(2, 2)
		Me.DepartmentsPluContainer.MargenHor = 5
		Me.DepartmentsPluContainer.MargenVer = 5
		Me.DepartmentsPluContainer.Margin = New System.Windows.Forms.Padding(2)
		Me.DepartmentsPluContainer.Multipagina = false
		Me.DepartmentsPluContainer.Name = "Departamentos"
		Me.DepartmentsPluContainer.Pagina = 0
		Me.DepartmentsPluContainer.PlusConSubtitulo = false
		Me.DepartmentsPluContainer.RadioImgPorcentaje = 0
		Me.DepartmentsPluContainer.SeparacionMinimaHor = 3
		Me.DepartmentsPluContainer.SeparacionMinimaVer = 3
		Me.DepartmentsPluContainer.Size = New System.Drawing.Size(245, 376)
		Me.DepartmentsPluContainer.TabIndex = 0
		Me.DepartmentsPluContainer.TabStop = false
		Me.DepartmentsPluContainer.TamanyoBordePLUs = 1
		Me.DepartmentsPluContainer.Text = "ZContenedorPLUs1"
		Me.DepartmentsPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.LetraYColor
		Me.DepartmentsPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
		'
		'PLUs
		'
		Me.PluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.PluContainer.BorderColor = System.Drawing.Color.Black
		Me.PluContainer.BorderRadius = 0
		Me.PluContainer.BorderSize = 1
		Me.PluContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PluContainer.ColorBordePLUs = System.Drawing.Color.Black
		Me.PluContainer.ColorDegradadoPLUs = false
		Me.PluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
		Me.PluContainer.ImagenPluHeight = 75
		Me.PluContainer.ImagenPluWidth = 75
		Me.PluContainer.Location = New System.Drawing.Point(251, 2)
		Me.PluContainer.MargenHor = 5
		Me.PluContainer.MargenVer = 5
		Me.PluContainer.Margin = New System.Windows.Forms.Padding(2)
		Me.PluContainer.Multipagina = false
		Me.PluContainer.Name = "PLUs"
		Me.PluContainer.Pagina = 0
		Me.PluContainer.PlusConSubtitulo = false
		Me.PluContainer.RadioImgPorcentaje = 0
		Me.PluContainer.SeparacionMinimaHor = 3
		Me.PluContainer.SeparacionMinimaVer = 3
		Me.PluContainer.Size = New System.Drawing.Size(572, 376)
		Me.PluContainer.TabIndex = 0
		Me.PluContainer.TabStop = false
		Me.PluContainer.TamanyoBordePLUs = 1
		Me.PluContainer.Text = "ZContenedorPLUs1"
		Me.PluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.LetraYColor
		Me.PluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
		'
		'ZTecladoTactil1
		'
		Me.Keypad.BackColor = System.Drawing.SystemColors.Control
		Me.Keypad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Keypad.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Keypad.Location = New System.Drawing.Point(64, 32)
		Me.Keypad.Name = "ZTecladoTactil1"
		Me.Keypad.Size = New System.Drawing.Size(825, 321)
		Me.Keypad.TabIndex = 75
		Me.Keypad.zColorFondoTitulo = System.Drawing.Color.White
		Me.Keypad.zColorFuenteTitulo = System.Drawing.Color.Red
		Me.Keypad.zControlTexto = Nothing
		Me.Keypad.zCursores = false
		Me.Keypad.zEntradaTexto = false
		Me.Keypad.zEnviarPulsacionToParentOwner = false
		Me.Keypad.zPosicionFija = true
		Me.Keypad.zTitulo = ""
		Me.Keypad.zVisualizarTitulo = false
		'
		'DescripcionTellaNoEditorTexto
		'
		Me.DescripcionTellaNoEditorTexto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.DescripcionTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "Descripcion", true))
		Me.DescripcionTellaNoEditorTexto.Location = New System.Drawing.Point(120, 219)
		Me.DescripcionTellaNoEditorTexto.MaxLength = 15
		Me.DescripcionTellaNoEditorTexto.Name = "DescripcionTellaNoEditorTexto"
		Me.DescripcionTellaNoEditorTexto.Size = New System.Drawing.Size(292, 24)
		Me.DescripcionTellaNoEditorTexto.TabIndex = 73
		'
		'FechaTellaNoEditorFecha
		'
		Appearance46.BackColor = System.Drawing.Color.White
		Appearance46.BackColorDisabled = System.Drawing.Color.White
		Me.FechaTellaNoEditorFecha.Appearance = Appearance46
		Me.FechaTellaNoEditorFecha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "Fecha", true))
		Me.FechaTellaNoEditorFecha.DataFilter = DateTimeFilter2
		Me.FechaTellaNoEditorFecha.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
		Me.FechaTellaNoEditorFecha.Location = New System.Drawing.Point(112, 27)
		Me.FechaTellaNoEditorFecha.Name = "FechaTellaNoEditorFecha"
		Me.FechaTellaNoEditorFecha.ReadOnly = true
		Me.FechaTellaNoEditorFecha.Size = New System.Drawing.Size(105, 26)
		Me.FechaTellaNoEditorFecha.TabIndex = 75
		'
		'NombreClienteTellaNoEditorTexto
		'
		Me.CustomerNameEditor.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.CustomerNameEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AppointmentSource, "NombreCliente", true))
		Me.CustomerNameEditor.Location = New System.Drawing.Point(108, 63)
		Me.CustomerNameEditor.MaxLength = 40
		Me.CustomerNameEditor.Name = "NombreClienteTellaNoEditorTexto"
		Me.CustomerNameEditor.Size = New System.Drawing.Size(352, 24)
		Me.CustomerNameEditor.TabIndex = 72
		'
		'Planning_Cita_ArticuloTellaNoGrid
		'
		Me.AppointmentArticlesGrid.ArribaAbajo = false
		Me.AppointmentArticlesGrid.AsignarLayoutEdicion = false
		Me.AppointmentArticlesGrid.AsignarLayoutLectura = false
		Me.AppointmentArticlesGrid.BloquearEdicion = false
		Me.AppointmentArticlesGrid.DataSource = Me.AppointmentArticlesSource
		Appearance11.BackColor = System.Drawing.SystemColors.ControlDark
		Me.AppointmentArticlesGrid.DisplayLayout.Appearance = Appearance11
		Me.AppointmentArticlesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
		UltraGridColumn1.Header.VisiblePosition = 0
		UltraGridColumn1.Hidden = true
		UltraGridColumn2.Header.VisiblePosition = 1
		UltraGridColumn2.Hidden = true
		UltraGridColumn3.Header.VisiblePosition = 2
		UltraGridColumn3.Hidden = true
		UltraGridColumn4.Header.VisiblePosition = 3
		UltraGridColumn4.Hidden = true
		UltraGridColumn5.Header.VisiblePosition = 4
		UltraGridColumn5.Hidden = true
		Appearance9.TextHAlign = Infragistics.Win.HAlign.Right
		UltraGridColumn6.CellAppearance = Appearance9
		UltraGridColumn6.Format = "######0"
		UltraGridColumn6.Header.Caption = "Uds"
		UltraGridColumn6.Header.VisiblePosition = 5
		UltraGridColumn6.MaskInput = "nnnnnnn"
		UltraGridColumn6.Width = 58
		UltraGridColumn7.Header.VisiblePosition = 6
		UltraGridColumn7.Hidden = true
		UltraGridColumn8.Header.Caption = "Descripción"
		UltraGridColumn8.Header.VisiblePosition = 7
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
		Me.AppointmentArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Appearance10.BackColor = System.Drawing.Color.Navy
		Appearance10.ForeColor = System.Drawing.Color.White
		Appearance10.ThemedElementAlpha = CType(3,Infragistics.Win.Alpha)
		Me.AppointmentArticlesGrid.DisplayLayout.CaptionAppearance = Appearance10
		Me.AppointmentArticlesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
		Me.AppointmentArticlesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = true
		Me.AppointmentArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
		Me.AppointmentArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
		Me.AppointmentArticlesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
		Me.AppointmentArticlesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
		Me.AppointmentArticlesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Me.AppointmentArticlesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		Me.AppointmentArticlesGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
		Me.AppointmentArticlesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
		Me.AppointmentArticlesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.AppointmentArticlesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.AppointmentArticlesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
		Me.AppointmentArticlesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
		Me.AppointmentArticlesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.AppointmentArticlesGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
		Me.AppointmentArticlesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
		Me.AppointmentArticlesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AppointmentArticlesGrid.Location = New System.Drawing.Point(488, 5)
		Me.AppointmentArticlesGrid.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
		Me.AppointmentArticlesGrid.Name = "Planning_Cita_ArticuloTellaNoGrid"
		Me.AppointmentArticlesGrid.Size = New System.Drawing.Size(280, 243)
		Me.AppointmentArticlesGrid.TabIndex = 43
		Me.AppointmentArticlesGrid.Text = "Productos Reservados"
		'
		'ZCalculadora1
		'
		Me.Calculator.AnguloGradienteTeclas = 40!
		Me.Calculator.BackColor = System.Drawing.Color.Black
		Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
		Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
		Me.Calculator.BordeExternoTeclas = 3
		Me.Calculator.BordeInternoTeclas = 2
		Me.Calculator.BorderColor = System.Drawing.Color.Black
		Me.Calculator.BorderRadius = 0
		Me.Calculator.BorderSize = 1
		Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Calculator.CerosALaIzquierda = false
		Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
		Me.Calculator.ColorTexto = System.Drawing.Color.Empty
		Me.Calculator.EnabledTeclas = true
		Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
		Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
		Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
		Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
		Me.Calculator.LabCal = ""
		Me.Calculator.Location = New System.Drawing.Point(793, 44)
		Me.Calculator.MargenDer = 3
		Me.Calculator.MargenInf = 4
		Me.Calculator.MargenIzq = 3
		Me.Calculator.MargenSup = 3
		Me.Calculator.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
		Me.Calculator.Name = "ZCalculadora1"
		Me.Calculator.PantallaHeight = 25
		Me.Calculator.PantallaVisible = true
		Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.Calculator.RadioTeclas = 4
		Me.Calculator.SeparacionVerBtn = 0
		Me.Calculator.SeparacionVerPant = 5
		Me.Calculator.SeperacionHorBtn = 0
		Me.Calculator.Size = New System.Drawing.Size(223, 255)
		Me.Calculator.TabIndex = 0
		Me.Calculator.TabStop = false
		Me.Calculator.TamanyoSombraTeclas = 2
		'
		'FormPlanningCita
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(10!, 18!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.ClientSize = New System.Drawing.Size(1018, 762)
		Me.ControlBox = false
		Me.Controls.Add(Me.BottomPanel)
		Me.Controls.Add(Me.MainTabControl)
		Me.Controls.Add(Me.DetailsPanel)
		Me.Controls.Add(Me.MainToolStrip)
		Me.Controls.Add(Me.Calculator)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(0, 50)
		Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
		Me.MaximumSize = New System.Drawing.Size(1024, 768)
		Me.MinimumSize = New System.Drawing.Size(1024, 768)
		Me.Name = "FormPlanningCita"
		Me.ShowIcon = false
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.KeypadTabPage.ResumeLayout(false)
		Me.ArticlesTabPage.ResumeLayout(false)
		Me.PluFlowPanel.ResumeLayout(false)
		CType(Me.StartTimeCombo,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.AppointmentSource,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PlanningData,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ScheduleSource,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.PlanningSource,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ServiceCombo,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ServiceSource,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.EndTimeCombo,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.EndScheduleSource,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.AppointmentArticlesSource,System.ComponentModel.ISupportInitialize).EndInit
		Me.MainToolStrip.ResumeLayout(false)
		Me.MainToolStrip.PerformLayout
		Me.CustomerGroupBox.ResumeLayout(false)
		Me.CustomerGroupBox.PerformLayout
		Me.DetailsPanel.ResumeLayout(false)
		Me.DetailsPanel.PerformLayout
		Me.TimePanel.ResumeLayout(false)
		Me.TimePanel.PerformLayout
		CType(Me.MainTabControl,System.ComponentModel.ISupportInitialize).EndInit
		Me.MainTabControl.ResumeLayout(false)
		Me.BottomPanel.ResumeLayout(false)
		CType(Me.DescripcionTellaNoEditorTexto,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.FechaTellaNoEditorFecha,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.CustomerNameEditor,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.AppointmentArticlesGrid,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
#End Region
    Friend WithEvents PlanningData As CapaDatos.DsPlanning
    Friend WithEvents AppointmentSource As System.Windows.Forms.BindingSource
    Friend WithEvents AppointmentArticlesSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScheduleSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlanningSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiceSource As System.Windows.Forms.BindingSource
    Friend WithEvents StartTimeCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents EndScheduleSource As System.Windows.Forms.BindingSource
    Friend WithEvents EndTimeCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ServiceCombo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents PluFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents DepartmentsPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CustomerNameEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescripcionTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CustomerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CustomerSearchButton As System.Windows.Forms.Button
    Friend WithEvents CodCliente As System.Windows.Forms.Label
    Friend WithEvents AppointmentTitleButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Keypad As CapaUtil.zTecladoTactil
    Friend WithEvents ClearCustomerButton As System.Windows.Forms.Button
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents SharedTabsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ArticlesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents KeypadTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ClearAllArticlesButton As System.Windows.Forms.Button
    Friend WithEvents ClearArticleButton As System.Windows.Forms.Button
    Friend WithEvents SearchArticleButton As System.Windows.Forms.Button
    Friend WithEvents AppointmentDescriptionLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AppointmentArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FechaTellaNoEditorFecha As CapaUtil.TellaNoEditorFecha
    Friend WithEvents TimePanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents StartHourLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SmsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MailButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
End Class
