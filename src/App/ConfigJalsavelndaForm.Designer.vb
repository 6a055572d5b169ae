Imports CapaUtil
Imports CapaDatos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigJalsavelndaForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'Requerido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FiltroGrid1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim FiltroGrid2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Salon")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_PerfilPlus")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescSalon", 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescPerfil", 1)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TiempoMaximoSesion = New CapaUtil.TellaNoEditorFecha
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_Jalsavelnda
        Me.Label7 = New System.Windows.Forms.Label
        Me.IP_EntradaLabel = New System.Windows.Forms.Label
        Me.IpEntradaTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.Label4 = New System.Windows.Forms.Label
        Me.Limite_Conexiones = New CapaUtil.TellaNoEditorNumerico
        Me.Label2 = New System.Windows.Forms.Label
        Me.Puerto_Servidor_Web = New CapaUtil.TellaNoEditorNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.Puerto_Comunicaciones = New CapaUtil.TellaNoEditorNumerico
        Me.Version_Demo = New CapaUtil.TellaNoEditorCheck
        Me.TiempoParaCancelarComanda = New CapaUtil.TellaNoEditorFecha
        Me.MostrarDesc_SelecIdioma = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Establecimiento = New CapaUtil.TellaNoEditorTexto
        Me.Num_Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.TiempoParaCancelarComandaLabel = New System.Windows.Forms.Label
        Me.Nombre_EstablecimientoLabel = New System.Windows.Forms.Label
        Me.PerfilBuscarButton = New CapaUtil.TellaNoBotonBuscador
        Me.PerfilLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label50 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Tipo_Cierre = New CapaUtil.TellaNoEditorOption
        Me.TerminalZLabel = New CapaUtil.TellaNoLabelAsociado
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador
        Me.Label5 = New System.Windows.Forms.Label
        Me.Terminal_Asociado = New CapaUtil.TellaNoEditorNumerico
        Me.Empleado = New CapaUtil.TellaNoEditorNumerico
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.ZlblEmpleado = New CapaUtil.TellaNoLabelAsociado
        Me.EmpleadoMtoButton = New CapaUtil.TellaNoBotonMto
        Me.BuscarEmpleado = New CapaUtil.TellaNoBotonBuscador
        Me.EmpleadoLabel = New System.Windows.Forms.Label
        Me.Tipo_PrecioLabel = New System.Windows.Forms.Label
        Me.SalonesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GridSalones = New CapaUtil.TellaNoGrid
        Me.PreciosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreciosPorSalon = New CapaUtil.TellaNoEditorCheck
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.MensajeComandaAceptada = New CapaUtil.TellaNoEditorCheck
        Me.IP_Servidor = New CapaUtil.TellaNoEditorTexto
        Me.Label3 = New System.Windows.Forms.Label
        Me.IdiomasTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GridIdiomas = New CapaUtil.TellaNoGrid
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TiempoMaximoSesion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IpEntradaTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limite_Conexiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto_Servidor_Web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto_Comunicaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TiempoParaCancelarComanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal_Asociado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SalonesTabPage.SuspendLayout()
        CType(Me.GridSalones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreciosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.IP_Servidor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IdiomasTabPage.SuspendLayout()
        CType(Me.GridIdiomas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(842, 542)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(779, 360)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.TiempoMaximoSesion)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.IP_EntradaLabel)
        Me.GroupBox2.Controls.Add(Me.IpEntradaTextEditor)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Limite_Conexiones)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Puerto_Servidor_Web)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Puerto_Comunicaciones)
        Me.GroupBox2.Controls.Add(Me.Version_Demo)
        Me.GroupBox2.Controls.Add(Me.TiempoParaCancelarComanda)
        Me.GroupBox2.Controls.Add(Me.MostrarDesc_SelecIdioma)
        Me.GroupBox2.Controls.Add(Me.Nombre_Establecimiento)
        Me.GroupBox2.Controls.Add(Me.Num_Perfil)
        Me.GroupBox2.Controls.Add(Me.TiempoParaCancelarComandaLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_EstablecimientoLabel)
        Me.GroupBox2.Controls.Add(Me.PerfilBuscarButton)
        Me.GroupBox2.Controls.Add(Me.PerfilLabel)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(742, 298)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'TiempoMaximoSesion
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.TiempoMaximoSesion.Appearance = Appearance1
        Me.TiempoMaximoSesion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TiempoMaximoSesion", True))
        Me.TiempoMaximoSesion.DataFilter = FiltroGrid1
        Me.TiempoMaximoSesion.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TiempoMaximoSesion.Location = New System.Drawing.Point(362, 251)
        Me.TiempoMaximoSesion.Name = "TiempoMaximoSesion"
        Me.TiempoMaximoSesion.Size = New System.Drawing.Size(82, 21)
        Me.TiempoMaximoSesion.TabIndex = 450
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_Jalsavelnda"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_Jalsavelnda"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(206, 15)
        Me.Label7.TabIndex = 449
        Me.Label7.Text = "Tiempo Máximo de Sesión (mm:ss)"
        '
        'IP_EntradaLabel
        '
        Me.IP_EntradaLabel.AutoSize = True
        Me.IP_EntradaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_EntradaLabel.Location = New System.Drawing.Point(28, 99)
        Me.IP_EntradaLabel.Name = "IP_EntradaLabel"
        Me.IP_EntradaLabel.Size = New System.Drawing.Size(65, 15)
        Me.IP_EntradaLabel.TabIndex = 447
        Me.IP_EntradaLabel.Text = "IP Entrada"
        '
        'IpEntradaTextEditor
        '
        Me.IpEntradaTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP_Entrada", True))
        Me.IpEntradaTextEditor.Location = New System.Drawing.Point(192, 96)
        Me.IpEntradaTextEditor.Name = "IP_EntradaTellaNoEditorTexto"
        Me.IpEntradaTextEditor.Size = New System.Drawing.Size(123, 22)
        Me.IpEntradaTextEditor.TabIndex = 448
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 15)
        Me.Label4.TabIndex = 447
        Me.Label4.Text = "Límite Conexiones"
        '
        'Limite_Conexiones
        '
        Me.Limite_Conexiones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Limite_Conexiones", True))
        Me.Limite_Conexiones.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Limite_Conexiones.Location = New System.Drawing.Point(193, 155)
        Me.Limite_Conexiones.Name = "Limite_Conexiones"
        Me.Limite_Conexiones.Size = New System.Drawing.Size(53, 21)
        Me.Limite_Conexiones.TabIndex = 446
        Me.Limite_Conexiones.Value = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(332, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 443
        Me.Label2.Text = "Puerto Servidor Web"
        '
        'Puerto_Servidor_Web
        '
        Me.Puerto_Servidor_Web.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto_Servidor_Web", True))
        Me.Puerto_Servidor_Web.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Puerto_Servidor_Web.Location = New System.Drawing.Point(480, 124)
        Me.Puerto_Servidor_Web.Name = "Puerto_Servidor_Web"
        Me.Puerto_Servidor_Web.Size = New System.Drawing.Size(94, 21)
        Me.Puerto_Servidor_Web.TabIndex = 442
        Me.Puerto_Servidor_Web.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 15)
        Me.Label1.TabIndex = 441
        Me.Label1.Text = "Puerto Comunicaciones"
        '
        'Puerto_Comunicaciones
        '
        Me.Puerto_Comunicaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Puerto_Comunicaciones", True))
        Me.Puerto_Comunicaciones.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Puerto_Comunicaciones.Location = New System.Drawing.Point(192, 124)
        Me.Puerto_Comunicaciones.Name = "Puerto_Comunicaciones"
        Me.Puerto_Comunicaciones.Size = New System.Drawing.Size(94, 21)
        Me.Puerto_Comunicaciones.TabIndex = 440
        Me.Puerto_Comunicaciones.Value = Nothing
        '
        'Version_Demo
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Version_Demo.Appearance = Appearance5
        Me.Version_Demo.BackColor = System.Drawing.Color.Transparent
        Me.Version_Demo.BitAsociado = 0
        Me.Version_Demo.BloquearEdicion = False
        Me.Version_Demo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Version_Demo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Version_Demo", True))
        Me.Version_Demo.Location = New System.Drawing.Point(480, 219)
        Me.Version_Demo.Name = "Version_Demo"
        Me.Version_Demo.Size = New System.Drawing.Size(157, 20)
        Me.Version_Demo.TabIndex = 439
        Me.Version_Demo.Text = "Activar Modo Demo"
        '
        'TiempoParaCancelarComanda
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.TiempoParaCancelarComanda.Appearance = Appearance6
        Me.TiempoParaCancelarComanda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TiempoParaCancelarComanda", True))
        Me.TiempoParaCancelarComanda.DataFilter = FiltroGrid2
        Me.TiempoParaCancelarComanda.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TiempoParaCancelarComanda.Location = New System.Drawing.Point(362, 187)
        Me.TiempoParaCancelarComanda.Name = "TiempoParaCancelarComanda"
        Me.TiempoParaCancelarComanda.Size = New System.Drawing.Size(82, 21)
        Me.TiempoParaCancelarComanda.TabIndex = 438
        '
        'MostrarDesc_SelecIdioma
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.MostrarDesc_SelecIdioma.Appearance = Appearance2
        Me.MostrarDesc_SelecIdioma.BackColor = System.Drawing.Color.Transparent
        Me.MostrarDesc_SelecIdioma.BitAsociado = 0
        Me.MostrarDesc_SelecIdioma.BloquearEdicion = False
        Me.MostrarDesc_SelecIdioma.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MostrarDesc_SelecIdioma.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MostrarDesc_SelecIdioma", True))
        Me.MostrarDesc_SelecIdioma.Location = New System.Drawing.Point(31, 219)
        Me.MostrarDesc_SelecIdioma.Name = "MostrarDesc_SelecIdioma"
        Me.MostrarDesc_SelecIdioma.Size = New System.Drawing.Size(344, 20)
        Me.MostrarDesc_SelecIdioma.TabIndex = 437
        Me.MostrarDesc_SelecIdioma.Text = "Mostrar Descripción Idioma en Selección de Idiomas"
        '
        'Nombre_Establecimiento
        '
        Me.Nombre_Establecimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nombre_Establecimiento", True))
        Me.Nombre_Establecimiento.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Nombre_Establecimiento.Location = New System.Drawing.Point(192, 68)
        Me.Nombre_Establecimiento.Name = "Nombre_Establecimiento"
        Me.Nombre_Establecimiento.Size = New System.Drawing.Size(522, 21)
        Me.Nombre_Establecimiento.TabIndex = 435
        '
        'Num_Perfil
        '
        Me.Num_Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Perfil", True))
        Me.Num_Perfil.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Num_Perfil.Location = New System.Drawing.Point(192, 36)
        Me.Num_Perfil.Name = "Num_Perfil"
        Me.Num_Perfil.Size = New System.Drawing.Size(53, 21)
        Me.Num_Perfil.TabIndex = 433
        Me.Num_Perfil.Value = Nothing
        '
        'TiempoParaCancelarComandaLabel
        '
        Me.TiempoParaCancelarComandaLabel.AutoSize = True
        Me.TiempoParaCancelarComandaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiempoParaCancelarComandaLabel.Location = New System.Drawing.Point(28, 190)
        Me.TiempoParaCancelarComandaLabel.Name = "TiempoParaCancelarComandaLabel"
        Me.TiempoParaCancelarComandaLabel.Size = New System.Drawing.Size(303, 15)
        Me.TiempoParaCancelarComandaLabel.TabIndex = 431
        Me.TiempoParaCancelarComandaLabel.Text = "Tiempo Inactividad para Cancelar Comanda (mm:ss)"
        '
        'Nombre_EstablecimientoLabel
        '
        Me.Nombre_EstablecimientoLabel.AutoSize = True
        Me.Nombre_EstablecimientoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_EstablecimientoLabel.Location = New System.Drawing.Point(28, 70)
        Me.Nombre_EstablecimientoLabel.Name = "Nombre_EstablecimientoLabel"
        Me.Nombre_EstablecimientoLabel.Size = New System.Drawing.Size(146, 15)
        Me.Nombre_EstablecimientoLabel.TabIndex = 90
        Me.Nombre_EstablecimientoLabel.Text = "Nombre Establecimiento"
        '
        'PerfilBuscarButton
        '
        Me.PerfilBuscarButton.CausesValidation = False
        Me.PerfilBuscarButton.Cfg01_ControlEnlace = Nothing
        Me.PerfilBuscarButton.Cfg02_TablaSQL = Nothing
        Me.PerfilBuscarButton.Cfg03_ColumnasSQL = "*"
        Me.PerfilBuscarButton.Cfg04_WhereSQL = ""
        Me.PerfilBuscarButton.Cfg05_OrderBySQL = ""
        Me.PerfilBuscarButton.Cfg06_Enlazado_A_Clave = False
        Me.PerfilBuscarButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilBuscarButton.Location = New System.Drawing.Point(251, 35)
        Me.PerfilBuscarButton.Name = "PerfilBuscar"
        Me.PerfilBuscarButton.Size = New System.Drawing.Size(37, 21)
        Me.PerfilBuscarButton.TabIndex = 87
        Me.PerfilBuscarButton.TabStop = False
        Me.PerfilBuscarButton.Text = "..."
        Me.PerfilBuscarButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PerfilBuscarButton.UseVisualStyleBackColor = True
        '
        'PerfilLabel
        '
        Me.PerfilLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PerfilLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PerfilLabel.Cfg01_ControlEnlace = Nothing
        Me.PerfilLabel.cfg02_TablaLectura = Nothing
        Me.PerfilLabel.cfg03_ColumnaLectura = Nothing
        Me.PerfilLabel.cfg04_ColumnaMostrar = Nothing
        Me.PerfilLabel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PerfilLabel.Location = New System.Drawing.Point(294, 36)
        Me.PerfilLabel.Name = "LblPerfil"
        Me.PerfilLabel.Size = New System.Drawing.Size(420, 21)
        Me.PerfilLabel.TabIndex = 86
        Me.PerfilLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PerfilLabel.UseMnemonic = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(28, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(133, 15)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "Código Perfil Artículos"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(779, 360)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tipo_Cierre)
        Me.GroupBox1.Controls.Add(Me.TerminalZLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Terminal_Asociado)
        Me.GroupBox1.Controls.Add(Me.Empleado)
        Me.GroupBox1.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox1.Controls.Add(Me.ZlblEmpleado)
        Me.GroupBox1.Controls.Add(Me.EmpleadoMtoButton)
        Me.GroupBox1.Controls.Add(Me.BuscarEmpleado)
        Me.GroupBox1.Controls.Add(Me.EmpleadoLabel)
        Me.GroupBox1.Controls.Add(Me.Tipo_PrecioLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 252)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 15)
        Me.Label6.TabIndex = 450
        Me.Label6.Text = "Tipo Cierre de la Comanda"
        '
        'Tipo_Cierre
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Tipo_Cierre.Appearance = Appearance3
        Me.Tipo_Cierre.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Cierre.BloquearEdicion = False
        Me.Tipo_Cierre.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Cierre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Cierre", True))
        Me.Tipo_Cierre.ItemAppearance = Appearance4
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Automáticamente"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Cierra la comanda el empleado"
        Me.Tipo_Cierre.Items.Add(ValueListItem1)
        Me.Tipo_Cierre.Items.Add(ValueListItem2)
        Me.Tipo_Cierre.ItemSpacingHorizontal = 2
        Me.Tipo_Cierre.ItemSpacingVertical = 2
        Me.Tipo_Cierre.Location = New System.Drawing.Point(196, 150)
        Me.Tipo_Cierre.Name = "Tipo_Cierre"
        Me.Tipo_Cierre.Size = New System.Drawing.Size(376, 44)
        Me.Tipo_Cierre.TabIndex = 449
        '
        'TerminalZLabel
        '
        Me.TerminalZLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalZLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalZLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalZLabel.cfg02_TablaLectura = Nothing
        Me.TerminalZLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalZLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalZLabel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TerminalZLabel.Location = New System.Drawing.Point(343, 103)
        Me.TerminalZLabel.Name = "ZlblTerminal"
        Me.TerminalZLabel.Size = New System.Drawing.Size(362, 20)
        Me.TerminalZLabel.TabIndex = 448
        Me.TerminalZLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalZLabel.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(259, 103)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 446
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 445
        Me.Label5.Text = "Terminal Asociado"
        '
        'Terminal_Asociado
        '
        Me.Terminal_Asociado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal_Asociado", True))
        Me.Terminal_Asociado.Location = New System.Drawing.Point(200, 103)
        Me.Terminal_Asociado.Name = "Terminal_Asociado"
        Me.Terminal_Asociado.Size = New System.Drawing.Size(53, 22)
        Me.Terminal_Asociado.TabIndex = 444
        Me.Terminal_Asociado.Value = Nothing
        '
        'Empleado
        '
        Me.Empleado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Empleado", True))
        Me.Empleado.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Empleado.Location = New System.Drawing.Point(200, 39)
        Me.Empleado.Name = "Empleado"
        Me.Empleado.Size = New System.Drawing.Size(53, 21)
        Me.Empleado.TabIndex = 443
        Me.Empleado.Value = Nothing
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Tipo_Precio.Location = New System.Drawing.Point(200, 71)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(53, 21)
        Me.Tipo_Precio.TabIndex = 442
        Me.Tipo_Precio.Value = Nothing
        '
        'ZlblEmpleado
        '
        Me.ZlblEmpleado.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZlblEmpleado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZlblEmpleado.Cfg01_ControlEnlace = Nothing
        Me.ZlblEmpleado.cfg02_TablaLectura = Nothing
        Me.ZlblEmpleado.cfg03_ColumnaLectura = Nothing
        Me.ZlblEmpleado.cfg04_ColumnaMostrar = Nothing
        Me.ZlblEmpleado.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.ZlblEmpleado.Location = New System.Drawing.Point(343, 40)
        Me.ZlblEmpleado.Name = "ZlblEmpleado"
        Me.ZlblEmpleado.Size = New System.Drawing.Size(362, 20)
        Me.ZlblEmpleado.TabIndex = 441
        Me.ZlblEmpleado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZlblEmpleado.UseMnemonic = False
        '
        'EmpleadoMtoButton
        '
        Me.EmpleadoMtoButton.CausesValidation = False
        Me.EmpleadoMtoButton.Cfg01_ControlEnlace = Nothing
        Me.EmpleadoMtoButton.Cfg02_FormMto = Nothing
        Me.EmpleadoMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoMtoButton.Location = New System.Drawing.Point(302, 40)
        Me.EmpleadoMtoButton.Name = "MtoEmpleado"
        Me.EmpleadoMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.EmpleadoMtoButton.TabIndex = 440
        Me.EmpleadoMtoButton.TabStop = False
        Me.EmpleadoMtoButton.Text = ">>"
        Me.EmpleadoMtoButton.UseVisualStyleBackColor = True
        '
        'BuscarEmpleado
        '
        Me.BuscarEmpleado.CausesValidation = False
        Me.BuscarEmpleado.Cfg01_ControlEnlace = Nothing
        Me.BuscarEmpleado.Cfg02_TablaSQL = Nothing
        Me.BuscarEmpleado.Cfg03_ColumnasSQL = "*"
        Me.BuscarEmpleado.Cfg04_WhereSQL = ""
        Me.BuscarEmpleado.Cfg05_OrderBySQL = ""
        Me.BuscarEmpleado.Cfg06_Enlazado_A_Clave = False
        Me.BuscarEmpleado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarEmpleado.Location = New System.Drawing.Point(259, 40)
        Me.BuscarEmpleado.Name = "BuscarEmpleado"
        Me.BuscarEmpleado.Size = New System.Drawing.Size(35, 20)
        Me.BuscarEmpleado.TabIndex = 439
        Me.BuscarEmpleado.TabStop = False
        Me.BuscarEmpleado.Text = "..."
        Me.BuscarEmpleado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarEmpleado.UseVisualStyleBackColor = True
        '
        'EmpleadoLabel
        '
        Me.EmpleadoLabel.AutoSize = True
        Me.EmpleadoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpleadoLabel.Location = New System.Drawing.Point(23, 43)
        Me.EmpleadoLabel.Name = "EmpleadoLabel"
        Me.EmpleadoLabel.Size = New System.Drawing.Size(63, 15)
        Me.EmpleadoLabel.TabIndex = 438
        Me.EmpleadoLabel.Text = "Empleado"
        '
        'Tipo_PrecioLabel
        '
        Me.Tipo_PrecioLabel.AutoSize = True
        Me.Tipo_PrecioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_PrecioLabel.Location = New System.Drawing.Point(23, 74)
        Me.Tipo_PrecioLabel.Name = "Tipo_PrecioLabel"
        Me.Tipo_PrecioLabel.Size = New System.Drawing.Size(91, 15)
        Me.Tipo_PrecioLabel.TabIndex = 437
        Me.Tipo_PrecioLabel.Text = "Tipo Precio 1/5"
        '
        'SalonesTabPage
        '
        Me.SalonesTabPage.Controls.Add(Me.GridSalones)
        Me.SalonesTabPage.Controls.Add(Me.PreciosPorSalon)
        Me.SalonesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SalonesTabPage.Name = "UltraTabPageControl4"
        Me.SalonesTabPage.Size = New System.Drawing.Size(779, 360)
        '
        'GridSalones
        '
        Me.GridSalones.ArribaAbajo = False
        Me.GridSalones.AsignarLayoutEdicion = True
        Me.GridSalones.AsignarLayoutLectura = False
        Me.GridSalones.BloquearEdicion = False
        Me.GridSalones.DataSource = Me.PreciosBindingSource
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSalones.DisplayLayout.Appearance = Appearance7
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.GridSalones.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridSalones.DisplayLayout.MaxColScrollRegions = 1
        Me.GridSalones.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.GridSalones.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridSalones.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridSalones.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridSalones.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSalones.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridSalones.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance16
        Me.GridSalones.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridSalones.Location = New System.Drawing.Point(19, 63)
        Me.GridSalones.Name = "GridSalones"
        Me.GridSalones.Size = New System.Drawing.Size(743, 283)
        Me.GridSalones.TabIndex = 441
        '
        'PreciosBindingSource
        '
        Me.PreciosBindingSource.DataMember = "FK_Config_Jalsavelnda_Precios_Config_Jalsavelnda"
        Me.PreciosBindingSource.DataSource = Me.ConfigBindingSource
        '
        'PreciosPorSalon
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.PreciosPorSalon.Appearance = Appearance17
        Me.PreciosPorSalon.BackColor = System.Drawing.Color.Transparent
        Me.PreciosPorSalon.BitAsociado = 0
        Me.PreciosPorSalon.BloquearEdicion = False
        Me.PreciosPorSalon.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreciosPorSalon.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "PreciosPorSalon", True))
        Me.PreciosPorSalon.Location = New System.Drawing.Point(31, 23)
        Me.PreciosPorSalon.Name = "PreciosPorSalon"
        Me.PreciosPorSalon.Size = New System.Drawing.Size(230, 20)
        Me.PreciosPorSalon.TabIndex = 440
        Me.PreciosPorSalon.Text = "Usar Configuración por Salones"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(779, 360)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.MensajeComandaAceptada)
        Me.GroupBox3.Controls.Add(Me.IP_Servidor)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 54)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(732, 252)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'MensajeComandaAceptada
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.MensajeComandaAceptada.Appearance = Appearance18
        Me.MensajeComandaAceptada.BackColor = System.Drawing.Color.Transparent
        Me.MensajeComandaAceptada.BitAsociado = 0
        Me.MensajeComandaAceptada.BloquearEdicion = False
        Me.MensajeComandaAceptada.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MensajeComandaAceptada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MensajeComandaAceptada", True))
        Me.MensajeComandaAceptada.Location = New System.Drawing.Point(168, 152)
        Me.MensajeComandaAceptada.Name = "MensajeComandaAceptada"
        Me.MensajeComandaAceptada.Size = New System.Drawing.Size(360, 20)
        Me.MensajeComandaAceptada.TabIndex = 441
        Me.MensajeComandaAceptada.Text = "Mostrar Mensaje al Recibir una Comanda Aceptada"
        Me.MensajeComandaAceptada.Visible = False
        '
        'IP_Servidor
        '
        Me.IP_Servidor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP_Servidor", True))
        Me.IP_Servidor.Location = New System.Drawing.Point(320, 94)
        Me.IP_Servidor.Name = "IP_Servidor"
        Me.IP_Servidor.Size = New System.Drawing.Size(208, 22)
        Me.IP_Servidor.TabIndex = 440
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(165, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 15)
        Me.Label3.TabIndex = 439
        Me.Label3.Text = "Dirección del Servidor "
        '
        'IdiomasTabPage
        '
        Me.IdiomasTabPage.Controls.Add(Me.GridIdiomas)
        Me.IdiomasTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.IdiomasTabPage.Name = "UltraTabPageControl6"
        Me.IdiomasTabPage.Size = New System.Drawing.Size(779, 360)
        '
        'GridIdiomas
        '
        Me.GridIdiomas.ArribaAbajo = False
        Me.GridIdiomas.AsignarLayoutEdicion = True
        Me.GridIdiomas.AsignarLayoutLectura = False
        Me.GridIdiomas.BloquearEdicion = False
        Me.GridIdiomas.DataSource = Me.LineasBindingSource
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridIdiomas.DisplayLayout.Appearance = Appearance19
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.GridIdiomas.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridIdiomas.DisplayLayout.MaxColScrollRegions = 1
        Me.GridIdiomas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance20.ForeColor = System.Drawing.Color.Black
        Me.GridIdiomas.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridIdiomas.DisplayLayout.Override.FixedRowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridIdiomas.DisplayLayout.Override.HeaderAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridIdiomas.DisplayLayout.Override.RowAlternateAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridIdiomas.DisplayLayout.Override.RowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridIdiomas.DisplayLayout.Override.RowSelectorAppearance = Appearance25
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance28
        Me.GridIdiomas.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.GridIdiomas.Location = New System.Drawing.Point(150, 38)
        Me.GridIdiomas.Name = "GridIdiomas"
        Me.GridIdiomas.Size = New System.Drawing.Size(479, 283)
        Me.GridIdiomas.TabIndex = 2
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_Config_Jalsavelnda_Lineas_Config_Jalsavelnda1"
        Me.LineasBindingSource.DataSource = Me.ConfigBindingSource
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Perfil)
        Me.Panel1.Controls.Add(Me.TerminalBuscar)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(32, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(779, 58)
        Me.Panel1.TabIndex = 34
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(337, 19)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(393, 21)
        Me.Descripcion.TabIndex = 436
        '
        'Perfil
        '
        Me.Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Perfil", True))
        Me.Perfil.Location = New System.Drawing.Point(208, 19)
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Size = New System.Drawing.Size(82, 21)
        Me.Perfil.TabIndex = 435
        Me.Perfil.Value = Nothing
        '
        'TerminalBuscar
        '
        Me.TerminalBuscar.CausesValidation = False
        Me.TerminalBuscar.Cfg01_ControlEnlace = Nothing
        Me.TerminalBuscar.Cfg02_TablaSQL = Nothing
        Me.TerminalBuscar.Cfg03_ColumnasSQL = "*"
        Me.TerminalBuscar.Cfg04_WhereSQL = ""
        Me.TerminalBuscar.Cfg05_OrderBySQL = ""
        Me.TerminalBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TerminalBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalBuscar.Location = New System.Drawing.Point(296, 19)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(35, 21)
        Me.TerminalBuscar.TabIndex = 80
        Me.TerminalBuscar.TabStop = False
        Me.TerminalBuscar.Text = "..."
        Me.TerminalBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalBuscar.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(111, 22)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(79, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Código Perfil"
        '
        'MainTabControl
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance29
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance31
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.IdiomasTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Controls.Add(Me.SalonesTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(30, 116)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(783, 386)
        Me.MainTabControl.TabIndex = 35
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Gestión"
        UltraTab3.TabPage = Me.SalonesTabPage
        UltraTab3.Text = "Salones Utilizables"
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Cliente de Mensajería"
        UltraTab5.TabPage = Me.IdiomasTabPage
        UltraTab5.Text = "Idiomas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(779, 360)
        '
        'FormConfig_Jalsavelnda
        '
        Me.ClientSize = New System.Drawing.Size(842, 542)
        Me.Name = "FormConfig_Jalsavelnda"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TiempoMaximoSesion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IpEntradaTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limite_Conexiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto_Servidor_Web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto_Comunicaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TiempoParaCancelarComanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal_Asociado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SalonesTabPage.ResumeLayout(False)
        CType(Me.GridSalones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreciosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.IP_Servidor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IdiomasTabPage.ResumeLayout(False)
        CType(Me.GridIdiomas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TerminalBuscar As TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As Label
    Friend WithEvents MainTabControl As TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TiempoParaCancelarComandaLabel As Label
    Friend WithEvents Nombre_EstablecimientoLabel As Label
    Friend WithEvents PerfilBuscarButton As TellaNoBotonBuscador
    Friend WithEvents PerfilLabel As TellaNoLabelAsociado
    Friend WithEvents Label50 As Label
    Friend WithEvents IdiomasTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigDataSet As DsConfig_Jalsavelnda
    Friend WithEvents Num_Perfil As TellaNoEditorNumerico
    Friend WithEvents Nombre_Establecimiento As TellaNoEditorTexto
    Friend WithEvents MostrarDesc_SelecIdioma As TellaNoEditorCheck
    Friend WithEvents Label1 As Label
    Friend WithEvents Puerto_Comunicaciones As TellaNoEditorNumerico
    Friend WithEvents Version_Demo As TellaNoEditorCheck
    Friend WithEvents TiempoParaCancelarComanda As TellaNoEditorFecha
    Friend WithEvents Label4 As Label
    Friend WithEvents Limite_Conexiones As TellaNoEditorNumerico
    Friend WithEvents Label2 As Label
    Friend WithEvents Puerto_Servidor_Web As TellaNoEditorNumerico
    Friend WithEvents Perfil As TellaNoEditorNumerico
    Friend WithEvents LineasBindingSource As BindingSource
    Friend WithEvents GridIdiomas As TellaNoGrid
    Friend WithEvents Descripcion As TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TerminalZLabel As TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As TellaNoBotonBuscador
    Friend WithEvents Label5 As Label
    Friend WithEvents Terminal_Asociado As TellaNoEditorNumerico
    Friend WithEvents Empleado As TellaNoEditorNumerico
    Friend WithEvents Tipo_Precio As TellaNoEditorNumerico
    Friend WithEvents ZlblEmpleado As TellaNoLabelAsociado
    Friend WithEvents EmpleadoMtoButton As TellaNoBotonMto
    Friend WithEvents BuscarEmpleado As TellaNoBotonBuscador
    Friend WithEvents EmpleadoLabel As Label
    Friend WithEvents Tipo_PrecioLabel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Tipo_Cierre As TellaNoEditorOption
    Friend WithEvents IP_EntradaLabel As Label
    Friend WithEvents IpEntradaTextEditor As TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents IP_Servidor As TellaNoEditorTexto
    Friend WithEvents SalonesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PreciosPorSalon As TellaNoEditorCheck
    Friend WithEvents GridSalones As TellaNoGrid
    Friend WithEvents PreciosBindingSource As BindingSource
    Friend WithEvents MensajeComandaAceptada As TellaNoEditorCheck
    Friend WithEvents TiempoMaximoSesion As TellaNoEditorFecha
    Friend WithEvents Label7 As Label
End Class
