<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CommentSettingsForm
	Inherits CapaUtil.zFormBase

	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim Label14 As System.Windows.Forms.Label
		Dim Descripcion_4Label As System.Windows.Forms.Label
		Dim Descripcion_3Label As System.Windows.Forms.Label
		Dim Descripcion_2Label As System.Windows.Forms.Label
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ComentariosPorHoras", -1)
		Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
		Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
		Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraInicial")
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HoraFinal")
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlTotalizar")
		Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlAbrirMesa")
		Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_1")
		Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_2")
		Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_3")
		Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_4")
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
		Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
		Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
		Me.CommentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.CommentSettingsData = New CapaDatos.DsActivarComentarios()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		Me.AlTotalizar = New CapaUtil.TellaNoEditorCheck()
		Me.AlAbrirMesa = New CapaUtil.TellaNoEditorCheck()
		Me.Descripcion_1 = New CapaUtil.TellaNoEditorTexto()
		Me.Descripcion_2 = New CapaUtil.TellaNoEditorTexto()
		Me.Descripcion_4 = New CapaUtil.TellaNoEditorTexto()
		Me.Descripcion_3 = New CapaUtil.TellaNoEditorTexto()
		Me.Activar_Opcion = New CapaUtil.TellaNoEditorCheck()
		Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
		Me.HoursGrid = New CapaUtil.TellaNoGrid()
		Me.HoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.MainTabs = New CapaUtil.TellaNoPestanya()
		Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
		Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
		Me.BorrarSalir = New System.Windows.Forms.ToolStripButton()
		Label14 = New System.Windows.Forms.Label()
		Descripcion_4Label = New System.Windows.Forms.Label()
		Descripcion_3Label = New System.Windows.Forms.Label()
		Descripcion_2Label = New System.Windows.Forms.Label()
		Me.PanelPpal.SuspendLayout()
		Me.UltraTabPageControl3.SuspendLayout()
		CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CommentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CommentSettingsData, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		CType(Me.Descripcion_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Descripcion_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Descripcion_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Descripcion_3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.UltraTabPageControl1.SuspendLayout()
		CType(Me.HoursGrid, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.HoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainTabs.SuspendLayout()
		Me.TellaNoToolStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
		Me.PanelPpal.Controls.Add(Me.MainTabs)
		Me.PanelPpal.Size = New System.Drawing.Size(830, 530)
		Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
		Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
		'
		'Label14
		'
		Label14.AutoSize = True
		Label14.Location = New System.Drawing.Point(23, 183)
		Label14.Name = "Descripcion_4Label"
		Label14.Size = New System.Drawing.Size(85, 15)
		Label14.TabIndex = 86
		Label14.Text = "Descripción 4"
		'
		'Descripcion_4Label
		'
		Descripcion_4Label.AutoSize = True
		Descripcion_4Label.Location = New System.Drawing.Point(23, 155)
		Descripcion_4Label.Name = "Descripcion_3Label"
		Descripcion_4Label.Size = New System.Drawing.Size(85, 15)
		Descripcion_4Label.TabIndex = 85
		Descripcion_4Label.Text = "Descripción 3"
		'
		'Descripcion_3Label
		'
		Descripcion_3Label.AutoSize = True
		Descripcion_3Label.Location = New System.Drawing.Point(23, 127)
		Descripcion_3Label.Name = "Descripcion_2Label"
		Descripcion_3Label.Size = New System.Drawing.Size(85, 15)
		Descripcion_3Label.TabIndex = 84
		Descripcion_3Label.Text = "Descripción 2"
		'
		'Descripcion_2Label
		'
		Descripcion_2Label.AutoSize = True
		Descripcion_2Label.Location = New System.Drawing.Point(23, 99)
		Descripcion_2Label.Name = "Descripcion_1Label"
		Descripcion_2Label.Size = New System.Drawing.Size(85, 15)
		Descripcion_2Label.TabIndex = 83
		Descripcion_2Label.Text = "Descripción 1"
		'
		'UltraTabPageControl3
		'
		Me.UltraTabPageControl3.Controls.Add(Me.Codigo)
		Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
		Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
		Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
		Me.UltraTabPageControl3.Size = New System.Drawing.Size(792, 413)
		'
		'Codigo
		'
		Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Codigo", True))
		Me.Codigo.Location = New System.Drawing.Point(14, 3)
		Me.Codigo.Name = "Codigo"
		Me.Codigo.Size = New System.Drawing.Size(100, 22)
		Me.Codigo.TabIndex = 83
		Me.Codigo.Value = Nothing
		Me.Codigo.Visible = False
		'
		'CommentBindingSource
		'
		Me.CommentBindingSource.DataMember = "ActivarComentarios"
		Me.CommentBindingSource.DataSource = Me.CommentSettingsData
		'
		'CommentSettingsData
		'
		Me.CommentSettingsData.DataSetName = "DsActivarComentarios"
		Me.CommentSettingsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox1.Controls.Add(Me.GroupBox2)
		Me.GroupBox1.Controls.Add(Me.Activar_Opcion)
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(14, 29)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(739, 358)
		Me.GroupBox1.TabIndex = 47
		Me.GroupBox1.TabStop = False
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox2.Controls.Add(Me.AlTotalizar)
		Me.GroupBox2.Controls.Add(Me.AlAbrirMesa)
		Me.GroupBox2.Controls.Add(Me.Descripcion_1)
		Me.GroupBox2.Controls.Add(Descripcion_2Label)
		Me.GroupBox2.Controls.Add(Label14)
		Me.GroupBox2.Controls.Add(Me.Descripcion_2)
		Me.GroupBox2.Controls.Add(Me.Descripcion_4)
		Me.GroupBox2.Controls.Add(Descripcion_3Label)
		Me.GroupBox2.Controls.Add(Descripcion_4Label)
		Me.GroupBox2.Controls.Add(Me.Descripcion_3)
		Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.Location = New System.Drawing.Point(37, 87)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(665, 231)
		Me.GroupBox2.TabIndex = 90
		Me.GroupBox2.TabStop = False
		'
		'AlTotalizar
		'
		Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
		Me.AlTotalizar.Appearance = Appearance8
		Me.AlTotalizar.BackColor = System.Drawing.Color.Transparent
		Me.AlTotalizar.BitAsociado = 0
		Me.AlTotalizar.BloquearEdicion = False
		Me.AlTotalizar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CommentBindingSource, "AlTotalizar", True))
		Me.AlTotalizar.Location = New System.Drawing.Point(26, 30)
		Me.AlTotalizar.Name = "AlTotalizar"
		Me.AlTotalizar.Size = New System.Drawing.Size(346, 20)
		Me.AlTotalizar.TabIndex = 88
		Me.AlTotalizar.Text = "Mostrar Comentarios Antes de Totalizar"
		'
		'AlAbrirMesa
		'
		Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
		Me.AlAbrirMesa.Appearance = Appearance2
		Me.AlAbrirMesa.BackColor = System.Drawing.Color.Transparent
		Me.AlAbrirMesa.BitAsociado = 0
		Me.AlAbrirMesa.BloquearEdicion = False
		Me.AlAbrirMesa.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CommentBindingSource, "AlAbrirMesa", True))
		Me.AlAbrirMesa.Location = New System.Drawing.Point(26, 56)
		Me.AlAbrirMesa.Name = "AlAbrirMesa"
		Me.AlAbrirMesa.Size = New System.Drawing.Size(346, 20)
		Me.AlAbrirMesa.TabIndex = 89
		Me.AlAbrirMesa.Text = "Mostrar Comentarios Al Abrir Mesa"
		'
		'Descripcion_1
		'
		Me.Descripcion_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Descripcion_1", True))
		Me.Descripcion_1.Location = New System.Drawing.Point(133, 96)
		Me.Descripcion_1.Name = "Descripcion_1"
		Me.Descripcion_1.Size = New System.Drawing.Size(508, 22)
		Me.Descripcion_1.TabIndex = 84
		'
		'Descripcion_2
		'
		Me.Descripcion_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Descripcion_2", True))
		Me.Descripcion_2.Location = New System.Drawing.Point(133, 124)
		Me.Descripcion_2.Name = "Descripcion_2"
		Me.Descripcion_2.Size = New System.Drawing.Size(508, 22)
		Me.Descripcion_2.TabIndex = 85
		'
		'Descripcion_4
		'
		Me.Descripcion_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Descripcion_4", True))
		Me.Descripcion_4.Location = New System.Drawing.Point(133, 180)
		Me.Descripcion_4.Name = "Descripcion_4"
		Me.Descripcion_4.Size = New System.Drawing.Size(508, 22)
		Me.Descripcion_4.TabIndex = 87
		'
		'Descripcion_3
		'
		Me.Descripcion_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CommentBindingSource, "Descripcion_3", True))
		Me.Descripcion_3.Location = New System.Drawing.Point(133, 152)
		Me.Descripcion_3.Name = "Descripcion_3"
		Me.Descripcion_3.Size = New System.Drawing.Size(508, 22)
		Me.Descripcion_3.TabIndex = 86
		'
		'Activar_Opcion
		'
		Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
		Me.Activar_Opcion.Appearance = Appearance1
		Me.Activar_Opcion.BackColor = System.Drawing.Color.Transparent
		Me.Activar_Opcion.BitAsociado = 0
		Me.Activar_Opcion.BloquearEdicion = False
		Me.Activar_Opcion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.CommentBindingSource, "Activar_Opcion", True))
		Me.Activar_Opcion.Location = New System.Drawing.Point(63, 38)
		Me.Activar_Opcion.Name = "Activar_Opcion"
		Me.Activar_Opcion.Size = New System.Drawing.Size(346, 20)
		Me.Activar_Opcion.TabIndex = 83
		Me.Activar_Opcion.Text = "Activar"
		'
		'UltraTabPageControl1
		'
		Me.UltraTabPageControl1.Controls.Add(Me.HoursGrid)
		Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
		Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
		Me.UltraTabPageControl1.Size = New System.Drawing.Size(792, 413)
		'
		'HoursGrid
		'
		Me.HoursGrid.ArribaAbajo = False
		Me.HoursGrid.AsignarLayoutEdicion = True
		Me.HoursGrid.AsignarLayoutLectura = False
		Me.HoursGrid.BloquearEdicion = False
		Me.HoursGrid.DataSource = Me.HoursBindingSource
		Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.HoursGrid.DisplayLayout.Appearance = Appearance6
		UltraGridColumn1.Header.VisiblePosition = 0
		UltraGridColumn1.Hidden = True
		UltraGridColumn2.Header.VisiblePosition = 1
		UltraGridColumn2.Hidden = True
		UltraGridColumn3.Header.VisiblePosition = 2
		UltraGridColumn3.MaskInput = "{time}"
		UltraGridColumn3.Width = 50
		UltraGridColumn4.Header.VisiblePosition = 3
		UltraGridColumn4.MaskInput = "{time}"
		UltraGridColumn4.Width = 50
		UltraGridColumn5.Header.VisiblePosition = 4
		UltraGridColumn6.Header.VisiblePosition = 5
		UltraGridColumn7.Header.VisiblePosition = 6
		UltraGridColumn8.Header.VisiblePosition = 7
		UltraGridColumn9.Header.VisiblePosition = 8
		UltraGridColumn17.Header.VisiblePosition = 9
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn17})
		Me.HoursGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Me.HoursGrid.DisplayLayout.MaxColScrollRegions = 1
		Me.HoursGrid.DisplayLayout.MaxRowScrollRegions = 1
		Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
		Appearance7.ForeColor = System.Drawing.Color.Black
		Me.HoursGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
		Appearance4.BackColor = System.Drawing.Color.White
		Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.HoursGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
		Appearance5.BackColor = System.Drawing.Color.White
		Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
		Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.HoursGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
		Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
		Me.HoursGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
		Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.HoursGrid.DisplayLayout.Override.RowAppearance = Appearance12
		Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.HoursGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
		Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		ScrollBarLook1.Appearance = Appearance14
		Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
		ScrollBarLook1.ThumbAppearance = Appearance15
		Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
		ScrollBarLook1.TrackAppearance = Appearance16
		Me.HoursGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
		Me.HoursGrid.Location = New System.Drawing.Point(56, 90)
		Me.HoursGrid.Name = "GridHoras"
		Me.HoursGrid.Size = New System.Drawing.Size(665, 264)
		Me.HoursGrid.TabIndex = 1
		'
		'HoursBindingSource
		'
		Me.HoursBindingSource.DataMember = "ComentariosPorHoras"
		Me.HoursBindingSource.DataSource = Me.CommentSettingsData
		'
		'MainTabs
		'
		Appearance17.BackColor = System.Drawing.Color.White
		Me.MainTabs.ActiveTabAppearance = Appearance17
		Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
		Me.MainTabs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Appearance18.BackColorAlpha = Infragistics.Win.Alpha.Opaque
		Appearance18.BorderAlpha = Infragistics.Win.Alpha.Opaque
		Appearance18.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
		Me.MainTabs.Appearance = Appearance18
		Appearance3.BackColor = System.Drawing.Color.White
		Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
		Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
		Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
		Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
		Me.MainTabs.ClientAreaAppearance = Appearance3
		Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage2)
		Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
		Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
		Me.MainTabs.Location = New System.Drawing.Point(12, 54)
		Me.MainTabs.Name = "UltraTabControl2"
		Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
		Me.MainTabs.Size = New System.Drawing.Size(796, 439)
		Me.MainTabs.TabIndex = 37
		Appearance9.BackColor = System.Drawing.Color.White
		UltraTab1.ActiveAppearance = Appearance9
		UltraTab1.TabPage = Me.UltraTabPageControl3
		UltraTab1.Text = "Configuración"
		UltraTab2.TabPage = Me.UltraTabPageControl1
		UltraTab2.Text = "Franjas Horarias"
		Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
		Me.MainTabs.TabStop = False
		Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
		'
		'UltraTabSharedControlsPage2
		'
		Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
		Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
		Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(792, 413)
		'
		'TellaNoToolStrip1
		'
		Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
		Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorrarSalir})
		Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 505)
		Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
		Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
		Me.TellaNoToolStrip1.Size = New System.Drawing.Size(830, 25)
		Me.TellaNoToolStrip1.TabIndex = 38
		Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
		'
		'BorrarSalir
		'
		Me.BorrarSalir.Image = My.Resources.Resources.Image06
		Me.BorrarSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
		Me.BorrarSalir.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.BorrarSalir.Name = "BorrarSalir"
		Me.BorrarSalir.Size = New System.Drawing.Size(172, 22)
		Me.BorrarSalir.Text = "Borrar Configuración y Salir"
		'
		'FormConfigActivarComentarios
		'
		Me.ClientSize = New System.Drawing.Size(830, 530)
		Me.Name = "FormConfigActivarComentarios"
		Me.PanelPpal.ResumeLayout(False)
		Me.PanelPpal.PerformLayout()
		Me.UltraTabPageControl3.ResumeLayout(False)
		Me.UltraTabPageControl3.PerformLayout()
		CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CommentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CommentSettingsData, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.Descripcion_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Descripcion_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Descripcion_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Descripcion_3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.UltraTabPageControl1.ResumeLayout(False)
		CType(Me.HoursGrid, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.HoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainTabs.ResumeLayout(False)
		Me.TellaNoToolStrip1.ResumeLayout(False)
		Me.TellaNoToolStrip1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
	Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
	Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents CommentSettingsData As CapaDatos.DsActivarComentarios
	Friend WithEvents CommentBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
	Friend WithEvents Descripcion_4 As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Descripcion_3 As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Descripcion_2 As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Descripcion_1 As CapaUtil.TellaNoEditorTexto
	Friend WithEvents Activar_Opcion As CapaUtil.TellaNoEditorCheck
	Friend WithEvents AlAbrirMesa As CapaUtil.TellaNoEditorCheck
	Friend WithEvents AlTotalizar As CapaUtil.TellaNoEditorCheck
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
	Friend WithEvents HoursGrid As CapaUtil.TellaNoGrid
	Friend WithEvents HoursBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
	Friend WithEvents BorrarSalir As System.Windows.Forms.ToolStripButton
End Class
