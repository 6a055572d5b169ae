<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigSyleNexForm
    Inherits CapaUtil.zFormBase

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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Salon")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_PerfilPlus")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Idioma")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioPermitido = New CapaUtil.TellaNoEditorNumerico
        Me.ImageSearchButton = New System.Windows.Forms.Button
        Me.Ruta_GraficoLabel = New System.Windows.Forms.Label
        Me.ImagenPortada = New CapaUtil.TellaNoEditorTexto
        Me.Label9 = New System.Windows.Forms.Label
        Me.Password = New CapaUtil.TellaNoEditorTexto
        Me.Label8 = New System.Windows.Forms.Label
        Me.Login = New CapaUtil.TellaNoEditorTexto
        Me.Label4 = New System.Windows.Forms.Label
        Me.PuertoPublico = New CapaUtil.TellaNoEditorNumerico
        Me.IP_EntradaLabel = New System.Windows.Forms.Label
        Me.PublicIpEditor = New CapaUtil.TellaNoEditorTexto
        Me.Label2 = New System.Windows.Forms.Label
        Me.Longitud = New CapaUtil.TellaNoEditorNumerico
        Me.Label1 = New System.Windows.Forms.Label
        Me.Latitud = New CapaUtil.TellaNoEditorNumerico
        Me.MostrarDesc_SelecIdioma = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Establecimiento = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_EstablecimientoLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ActivarModoTest = New CapaUtil.TellaNoEditorCheck
        Me.PermitirPagarPorPartes = New CapaUtil.TellaNoEditorCheck
        Me.Label7 = New System.Windows.Forms.Label
        Me.Tipo_Funcionamiento = New CapaUtil.TellaNoEditorOption
        Me.MtoFormaPago = New CapaUtil.TellaNoBotonMto
        Me.Forma_Pago = New CapaUtil.TellaNoEditorNumerico
        Me.PaymentMethodLabel = New CapaUtil.TellaNoLabelAsociado
        Me.PaymentMethodSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label3 = New System.Windows.Forms.Label
        Me.PedirPagarPorSeparado = New CapaUtil.TellaNoEditorCheck
        Me.LlamarAlCamarero = New CapaUtil.TellaNoEditorCheck
        Me.Label6 = New System.Windows.Forms.Label
        Me.Tipo_Cierre = New CapaUtil.TellaNoEditorOption
        Me.TerminalAssociatedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador
        Me.Label5 = New System.Windows.Forms.Label
        Me.Terminal_Asociado = New CapaUtil.TellaNoEditorNumerico
        Me.Empleado = New CapaUtil.TellaNoEditorNumerico
        Me.ZlblEmpleado = New CapaUtil.TellaNoLabelAsociado
        Me.EmployeeMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.BuscarEmpleado = New CapaUtil.TellaNoBotonBuscador
        Me.EmpleadoLabel = New System.Windows.Forms.Label
        Me.RoomsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.RoomsGrid = New CapaUtil.TellaNoGrid
        Me.RoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LanguagesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.LanguagesGrid = New CapaUtil.TellaNoGrid
        Me.LanguagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.NIF = New CapaUtil.TellaNoEditorTexto
        Me.Label15 = New System.Windows.Forms.Label
        Me.Provincia = New CapaUtil.TellaNoEditorTexto
        Me.Label14 = New System.Windows.Forms.Label
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.Label13 = New System.Windows.Forms.Label
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto
        Me.Label12 = New System.Windows.Forms.Label
        Me.Direccion = New CapaUtil.TellaNoEditorTexto
        Me.Label11 = New System.Windows.Forms.Label
        Me.Razon_Social = New CapaUtil.TellaNoEditorTexto
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Telefono = New CapaUtil.TellaNoEditorTexto
        Me.Email = New CapaUtil.TellaNoEditorTexto
        Me.Label22 = New System.Windows.Forms.Label
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfig_SyleNex = New CapaDatos.DsConfig_SyleNex
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RadioPermitido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenPortada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuertoPublico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PublicIpEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Longitud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Latitud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Tipo_Funcionamiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal_Asociado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RoomsTabPage.SuspendLayout()
        CType(Me.RoomsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LanguagesTabPage.SuspendLayout()
        CType(Me.LanguagesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LanguagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Razon_Social, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.Telefono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfig_SyleNex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(842, 531)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(779, 370)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.RadioPermitido)
        Me.GroupBox2.Controls.Add(Me.ImageSearchButton)
        Me.GroupBox2.Controls.Add(Me.Ruta_GraficoLabel)
        Me.GroupBox2.Controls.Add(Me.ImagenPortada)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Password)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Login)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PuertoPublico)
        Me.GroupBox2.Controls.Add(Me.IP_EntradaLabel)
        Me.GroupBox2.Controls.Add(Me.PublicIpEditor)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Longitud)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Latitud)
        Me.GroupBox2.Controls.Add(Me.MostrarDesc_SelecIdioma)
        Me.GroupBox2.Controls.Add(Me.Nombre_Establecimiento)
        Me.GroupBox2.Controls.Add(Me.Nombre_EstablecimientoLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(18, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(742, 300)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 15)
        Me.Label10.TabIndex = 461
        Me.Label10.Text = "Radio Permitido (en metros)"
        '
        'RadioPermitido
        '
        Me.RadioPermitido.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "RadioPermitido", True))
        Me.RadioPermitido.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.RadioPermitido.Location = New System.Drawing.Point(198, 124)
        Me.RadioPermitido.MaskInput = "nnnnn"
        Me.RadioPermitido.Name = "RadioPermitido"
        Me.RadioPermitido.Size = New System.Drawing.Size(42, 21)
        Me.RadioPermitido.TabIndex = 460
        Me.RadioPermitido.Value = Nothing
        '
        'cmdBuscarImagen
        '
        Me.ImageSearchButton.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ImageSearchButton.Location = New System.Drawing.Point(691, 207)
        Me.ImageSearchButton.Name = "cmdBuscarImagen"
        Me.ImageSearchButton.Size = New System.Drawing.Size(29, 21)
        Me.ImageSearchButton.TabIndex = 459
        Me.ImageSearchButton.Text = "..."
        Me.ImageSearchButton.UseVisualStyleBackColor = True
        '
        'Ruta_GraficoLabel
        '
        Me.Ruta_GraficoLabel.AutoSize = True
        Me.Ruta_GraficoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Ruta_GraficoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruta_GraficoLabel.Location = New System.Drawing.Point(28, 210)
        Me.Ruta_GraficoLabel.Name = "Ruta_GraficoLabel"
        Me.Ruta_GraficoLabel.Size = New System.Drawing.Size(127, 15)
        Me.Ruta_GraficoLabel.TabIndex = 457
        Me.Ruta_GraficoLabel.Text = "Ubicación del Gráfico"
        '
        'ImagenPortada
        '
        Me.ImagenPortada.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "ImagenPortada", True))
        Me.ImagenPortada.Location = New System.Drawing.Point(198, 207)
        Me.ImagenPortada.Name = "ImagenPortada"
        Me.ImagenPortada.Size = New System.Drawing.Size(487, 22)
        Me.ImagenPortada.TabIndex = 458
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 15)
        Me.Label9.TabIndex = 455
        Me.Label9.Text = "Password"
        '
        'Password
        '
        Me.Password.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Password", True))
        Me.Password.Location = New System.Drawing.Point(198, 179)
        Me.Password.Name = "Password"
        Me.Password.Size = New System.Drawing.Size(411, 22)
        Me.Password.TabIndex = 456
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 15)
        Me.Label8.TabIndex = 453
        Me.Label8.Text = "Login"
        '
        'Login
        '
        Me.Login.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Login", True))
        Me.Login.Location = New System.Drawing.Point(198, 151)
        Me.Login.Name = "Login"
        Me.Login.Size = New System.Drawing.Size(411, 22)
        Me.Login.TabIndex = 454
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(338, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 15)
        Me.Label4.TabIndex = 452
        Me.Label4.Text = "Puerto Público"
        '
        'PuertoPublico
        '
        Me.PuertoPublico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "PuertoPublico", True))
        Me.PuertoPublico.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PuertoPublico.Location = New System.Drawing.Point(486, 70)
        Me.PuertoPublico.Name = "PuertoPublico"
        Me.PuertoPublico.Size = New System.Drawing.Size(123, 21)
        Me.PuertoPublico.TabIndex = 451
        Me.PuertoPublico.Value = Nothing
        '
        'IP_EntradaLabel
        '
        Me.IP_EntradaLabel.AutoSize = True
        Me.IP_EntradaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_EntradaLabel.Location = New System.Drawing.Point(28, 72)
        Me.IP_EntradaLabel.Name = "IP_EntradaLabel"
        Me.IP_EntradaLabel.Size = New System.Drawing.Size(63, 15)
        Me.IP_EntradaLabel.TabIndex = 447
        Me.IP_EntradaLabel.Text = "IP Pública"
        '
        'IP_EntradaTellaNoEditorTexto
        '
        Me.PublicIpEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP_Publica", True))
        Me.PublicIpEditor.Location = New System.Drawing.Point(198, 69)
        Me.PublicIpEditor.Name = "IP_EntradaTellaNoEditorTexto"
        Me.PublicIpEditor.Size = New System.Drawing.Size(123, 22)
        Me.PublicIpEditor.TabIndex = 448
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(338, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 443
        Me.Label2.Text = "Longitud"
        '
        'Longitud
        '
        Me.Longitud.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Longitud", True))
        Me.Longitud.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Longitud.Location = New System.Drawing.Point(486, 97)
        Me.Longitud.MaskInput = "{double:-3.7}"
        Me.Longitud.Name = "Longitud"
        Me.Longitud.Size = New System.Drawing.Size(123, 21)
        Me.Longitud.TabIndex = 442
        Me.Longitud.Value = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 441
        Me.Label1.Text = "Latitud"
        '
        'Latitud
        '
        Me.Latitud.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Latitud", True))
        Me.Latitud.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Latitud.Location = New System.Drawing.Point(198, 97)
        Me.Latitud.MaskInput = "{double:-3.7}"
        Me.Latitud.Name = "Latitud"
        Me.Latitud.Size = New System.Drawing.Size(123, 21)
        Me.Latitud.TabIndex = 440
        Me.Latitud.Value = Nothing
        '
        'MostrarDesc_SelecIdioma
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.MostrarDesc_SelecIdioma.Appearance = Appearance1
        Me.MostrarDesc_SelecIdioma.BackColor = System.Drawing.Color.Transparent
        Me.MostrarDesc_SelecIdioma.BitAsociado = 0
        Me.MostrarDesc_SelecIdioma.BloquearEdicion = False
        Me.MostrarDesc_SelecIdioma.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MostrarDesc_SelecIdioma.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "MostrarDesc_SelecIdioma", True))
        Me.MostrarDesc_SelecIdioma.Location = New System.Drawing.Point(31, 247)
        Me.MostrarDesc_SelecIdioma.Name = "MostrarDesc_SelecIdioma"
        Me.MostrarDesc_SelecIdioma.Size = New System.Drawing.Size(348, 20)
        Me.MostrarDesc_SelecIdioma.TabIndex = 437
        Me.MostrarDesc_SelecIdioma.Text = "Mostrar Descripción Idioma en Selección de Idiomas"
        '
        'Nombre_Establecimiento
        '
        Me.Nombre_Establecimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nombre_Establicimiento", True))
        Me.Nombre_Establecimiento.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Nombre_Establecimiento.Location = New System.Drawing.Point(198, 42)
        Me.Nombre_Establecimiento.Name = "Nombre_Establecimiento"
        Me.Nombre_Establecimiento.Size = New System.Drawing.Size(522, 21)
        Me.Nombre_Establecimiento.TabIndex = 435
        '
        'Nombre_EstablecimientoLabel
        '
        Me.Nombre_EstablecimientoLabel.AutoSize = True
        Me.Nombre_EstablecimientoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_EstablecimientoLabel.Location = New System.Drawing.Point(28, 44)
        Me.Nombre_EstablecimientoLabel.Name = "Nombre_EstablecimientoLabel"
        Me.Nombre_EstablecimientoLabel.Size = New System.Drawing.Size(146, 15)
        Me.Nombre_EstablecimientoLabel.TabIndex = 90
        Me.Nombre_EstablecimientoLabel.Text = "Nombre Establecimiento"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(779, 370)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.ActivarModoTest)
        Me.GroupBox1.Controls.Add(Me.PermitirPagarPorPartes)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Tipo_Funcionamiento)
        Me.GroupBox1.Controls.Add(Me.MtoFormaPago)
        Me.GroupBox1.Controls.Add(Me.Forma_Pago)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodLabel)
        Me.GroupBox1.Controls.Add(Me.PaymentMethodSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PedirPagarPorSeparado)
        Me.GroupBox1.Controls.Add(Me.LlamarAlCamarero)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tipo_Cierre)
        Me.GroupBox1.Controls.Add(Me.TerminalAssociatedLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Terminal_Asociado)
        Me.GroupBox1.Controls.Add(Me.Empleado)
        Me.GroupBox1.Controls.Add(Me.ZlblEmpleado)
        Me.GroupBox1.Controls.Add(Me.EmployeeMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.BuscarEmpleado)
        Me.GroupBox1.Controls.Add(Me.EmpleadoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(732, 324)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(529, 242)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 14)
        Me.Label20.TabIndex = 465
        Me.Label20.Text = "'Sólo Pagos'"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(529, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 14)
        Me.Label18.TabIndex = 464
        Me.Label18.Text = "'Gestión de Comandas con Pagos'"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(466, 214)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(171, 14)
        Me.Label17.TabIndex = 463
        Me.Label17.Text = "Opción para 'Sólo Carta con Pago'"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(466, 164)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(233, 14)
        Me.Label16.TabIndex = 462
        Me.Label16.Text = "Opción para 'Gestión de Comandas con Pagos'"
        '
        'ActivarModoTest
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.ActivarModoTest.Appearance = Appearance2
        Me.ActivarModoTest.BackColor = System.Drawing.Color.Transparent
        Me.ActivarModoTest.BitAsociado = 0
        Me.ActivarModoTest.BloquearEdicion = False
        Me.ActivarModoTest.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivarModoTest.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "ActivarModoTest", True))
        Me.ActivarModoTest.Location = New System.Drawing.Point(458, 271)
        Me.ActivarModoTest.Name = "ActivarModoTest"
        Me.ActivarModoTest.Size = New System.Drawing.Size(247, 20)
        Me.ActivarModoTest.TabIndex = 461
        Me.ActivarModoTest.Text = "Activar Modo Test"
        '
        'PermitirPagarPorPartes
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.PermitirPagarPorPartes.Appearance = Appearance3
        Me.PermitirPagarPorPartes.BackColor = System.Drawing.Color.Transparent
        Me.PermitirPagarPorPartes.BitAsociado = 0
        Me.PermitirPagarPorPartes.BloquearEdicion = False
        Me.PermitirPagarPorPartes.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PermitirPagarPorPartes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "PermitirPagarPorPartes", True))
        Me.PermitirPagarPorPartes.Location = New System.Drawing.Point(458, 193)
        Me.PermitirPagarPorPartes.Name = "PermitirPagarPorPartes"
        Me.PermitirPagarPorPartes.Size = New System.Drawing.Size(247, 20)
        Me.PermitirPagarPorPartes.TabIndex = 460
        Me.PermitirPagarPorPartes.Text = "Permitir Pagar por Partes"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 15)
        Me.Label7.TabIndex = 459
        Me.Label7.Text = "Tipo Funcionamiento"
        '
        'Tipo_Funcionamiento
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Tipo_Funcionamiento.Appearance = Appearance4
        Me.Tipo_Funcionamiento.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Funcionamiento.BloquearEdicion = False
        Me.Tipo_Funcionamiento.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Funcionamiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Funcionamiento", True))
        Me.Tipo_Funcionamiento.ItemAppearance = Appearance5
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Sólo Carta"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Sólo Carta con Pago"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Gestión de Comandas"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Gestión de Comandas con Pago"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Sólo Pago"
        Me.Tipo_Funcionamiento.Items.Add(ValueListItem1)
        Me.Tipo_Funcionamiento.Items.Add(ValueListItem2)
        Me.Tipo_Funcionamiento.Items.Add(ValueListItem3)
        Me.Tipo_Funcionamiento.Items.Add(ValueListItem4)
        Me.Tipo_Funcionamiento.Items.Add(ValueListItem5)
        Me.Tipo_Funcionamiento.ItemSpacingHorizontal = 2
        Me.Tipo_Funcionamiento.ItemSpacingVertical = 2
        Me.Tipo_Funcionamiento.Location = New System.Drawing.Point(200, 117)
        Me.Tipo_Funcionamiento.Name = "Tipo_Funcionamiento"
        Me.Tipo_Funcionamiento.Size = New System.Drawing.Size(214, 100)
        Me.Tipo_Funcionamiento.TabIndex = 458
        '
        'MtoFormaPago
        '
        Me.MtoFormaPago.CausesValidation = False
        Me.MtoFormaPago.Cfg01_ControlEnlace = Nothing
        Me.MtoFormaPago.Cfg02_FormMto = Nothing
        Me.MtoFormaPago.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoFormaPago.Location = New System.Drawing.Point(302, 20)
        Me.MtoFormaPago.Name = "MtoFormaPago"
        Me.MtoFormaPago.Size = New System.Drawing.Size(35, 20)
        Me.MtoFormaPago.TabIndex = 457
        Me.MtoFormaPago.TabStop = False
        Me.MtoFormaPago.Text = ">>"
        Me.MtoFormaPago.UseVisualStyleBackColor = True
        '
        'Forma_Pago
        '
        Me.Forma_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Forma_Pago", True))
        Me.Forma_Pago.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Forma_Pago.Location = New System.Drawing.Point(200, 19)
        Me.Forma_Pago.Name = "Forma_Pago"
        Me.Forma_Pago.Size = New System.Drawing.Size(53, 21)
        Me.Forma_Pago.TabIndex = 456
        Me.Forma_Pago.Value = Nothing
        '
        'ZlblFormaPago
        '
        Me.PaymentMethodLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodLabel.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodLabel.cfg02_TablaLectura = Nothing
        Me.PaymentMethodLabel.cfg03_ColumnaLectura = Nothing
        Me.PaymentMethodLabel.cfg04_ColumnaMostrar = Nothing
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(343, 20)
        Me.PaymentMethodLabel.Name = "ZlblFormaPago"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(362, 20)
        Me.PaymentMethodLabel.TabIndex = 455
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PaymentMethodLabel.UseMnemonic = False
        '
        'BuscarFP
        '
        Me.PaymentMethodSearchButton.CausesValidation = False
        Me.PaymentMethodSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PaymentMethodSearchButton.Cfg02_TablaSQL = Nothing
        Me.PaymentMethodSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PaymentMethodSearchButton.Cfg04_WhereSQL = ""
        Me.PaymentMethodSearchButton.Cfg05_OrderBySQL = ""
        Me.PaymentMethodSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PaymentMethodSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodSearchButton.Location = New System.Drawing.Point(259, 20)
        Me.PaymentMethodSearchButton.Name = "BuscarFP"
        Me.PaymentMethodSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.PaymentMethodSearchButton.TabIndex = 454
        Me.PaymentMethodSearchButton.TabStop = False
        Me.PaymentMethodSearchButton.Text = "..."
        Me.PaymentMethodSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PaymentMethodSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 453
        Me.Label3.Text = "Forma de Pago"
        '
        'PedirPagarPorSeparado
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.PedirPagarPorSeparado.Appearance = Appearance6
        Me.PedirPagarPorSeparado.BackColor = System.Drawing.Color.Transparent
        Me.PedirPagarPorSeparado.BitAsociado = 0
        Me.PedirPagarPorSeparado.BloquearEdicion = False
        Me.PedirPagarPorSeparado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PedirPagarPorSeparado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "PedirPagarPorSeparado", True))
        Me.PedirPagarPorSeparado.Location = New System.Drawing.Point(458, 142)
        Me.PedirPagarPorSeparado.Name = "PedirPagarPorSeparado"
        Me.PedirPagarPorSeparado.Size = New System.Drawing.Size(247, 20)
        Me.PedirPagarPorSeparado.TabIndex = 452
        Me.PedirPagarPorSeparado.Text = "Permitir Pedir y Pagar Posteriormente"
        '
        'LlamarAlCamarero
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.LlamarAlCamarero.Appearance = Appearance7
        Me.LlamarAlCamarero.BackColor = System.Drawing.Color.Transparent
        Me.LlamarAlCamarero.BitAsociado = 0
        Me.LlamarAlCamarero.BloquearEdicion = False
        Me.LlamarAlCamarero.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LlamarAlCamarero.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "LlamarAlCamarero", True))
        Me.LlamarAlCamarero.Location = New System.Drawing.Point(458, 116)
        Me.LlamarAlCamarero.Name = "LlamarAlCamarero"
        Me.LlamarAlCamarero.Size = New System.Drawing.Size(247, 20)
        Me.LlamarAlCamarero.TabIndex = 451
        Me.LlamarAlCamarero.Text = "Mostrar Opción Llamar al Camarero"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(17, 257)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 15)
        Me.Label6.TabIndex = 450
        Me.Label6.Text = "Tipo Cierre de la Comanda"
        '
        'Tipo_Cierre
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Tipo_Cierre.Appearance = Appearance8
        Me.Tipo_Cierre.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Cierre.BloquearEdicion = False
        Me.Tipo_Cierre.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Cierre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Tipo_Cierre", True))
        Me.Tipo_Cierre.ItemAppearance = Appearance9
        ValueListItem6.DataValue = 0
        ValueListItem6.DisplayText = "Automáticamente"
        ValueListItem7.DataValue = 1
        ValueListItem7.DisplayText = "Cierra la comanda el empleado"
        Me.Tipo_Cierre.Items.Add(ValueListItem6)
        Me.Tipo_Cierre.Items.Add(ValueListItem7)
        Me.Tipo_Cierre.ItemSpacingHorizontal = 2
        Me.Tipo_Cierre.ItemSpacingVertical = 2
        Me.Tipo_Cierre.Location = New System.Drawing.Point(200, 257)
        Me.Tipo_Cierre.Name = "Tipo_Cierre"
        Me.Tipo_Cierre.Size = New System.Drawing.Size(203, 44)
        Me.Tipo_Cierre.TabIndex = 449
        '
        'ZlblTerminal
        '
        Me.TerminalAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalAssociatedLabel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TerminalAssociatedLabel.Location = New System.Drawing.Point(343, 73)
        Me.TerminalAssociatedLabel.Name = "ZlblTerminal"
        Me.TerminalAssociatedLabel.Size = New System.Drawing.Size(362, 20)
        Me.TerminalAssociatedLabel.TabIndex = 448
        Me.TerminalAssociatedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalAssociatedLabel.UseMnemonic = False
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(259, 73)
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
        Me.Label5.Location = New System.Drawing.Point(23, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 445
        Me.Label5.Text = "Terminal Asociado"
        '
        'Terminal_Asociado
        '
        Me.Terminal_Asociado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal_Asociado", True))
        Me.Terminal_Asociado.Location = New System.Drawing.Point(200, 73)
        Me.Terminal_Asociado.Name = "Terminal_Asociado"
        Me.Terminal_Asociado.Size = New System.Drawing.Size(53, 22)
        Me.Terminal_Asociado.TabIndex = 444
        Me.Terminal_Asociado.Value = Nothing
        '
        'Empleado
        '
        Me.Empleado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Empleado", True))
        Me.Empleado.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Empleado.Location = New System.Drawing.Point(200, 46)
        Me.Empleado.Name = "Empleado"
        Me.Empleado.Size = New System.Drawing.Size(53, 21)
        Me.Empleado.TabIndex = 443
        Me.Empleado.Value = Nothing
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
        Me.ZlblEmpleado.Location = New System.Drawing.Point(343, 47)
        Me.ZlblEmpleado.Name = "ZlblEmpleado"
        Me.ZlblEmpleado.Size = New System.Drawing.Size(362, 20)
        Me.ZlblEmpleado.TabIndex = 441
        Me.ZlblEmpleado.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZlblEmpleado.UseMnemonic = False
        '
        'MtoEmpleado
        '
        Me.EmployeeMaintenanceButton.CausesValidation = False
        Me.EmployeeMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.EmployeeMaintenanceButton.Cfg02_FormMto = Nothing
        Me.EmployeeMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeMaintenanceButton.Location = New System.Drawing.Point(302, 47)
        Me.EmployeeMaintenanceButton.Name = "MtoEmpleado"
        Me.EmployeeMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.EmployeeMaintenanceButton.TabIndex = 440
        Me.EmployeeMaintenanceButton.TabStop = False
        Me.EmployeeMaintenanceButton.Text = ">>"
        Me.EmployeeMaintenanceButton.UseVisualStyleBackColor = True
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
        Me.BuscarEmpleado.Location = New System.Drawing.Point(259, 47)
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
        Me.EmpleadoLabel.Location = New System.Drawing.Point(23, 50)
        Me.EmpleadoLabel.Name = "EmpleadoLabel"
        Me.EmpleadoLabel.Size = New System.Drawing.Size(63, 15)
        Me.EmpleadoLabel.TabIndex = 438
        Me.EmpleadoLabel.Text = "Empleado"
        '
        'UltraTabPageControl4
        '
        Me.RoomsTabPage.Controls.Add(Me.RoomsGrid)
        Me.RoomsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.RoomsTabPage.Name = "UltraTabPageControl4"
        Me.RoomsTabPage.Size = New System.Drawing.Size(779, 370)
        '
        'GridSalones
        '
        Me.RoomsGrid.ArribaAbajo = False
        Me.RoomsGrid.AsignarLayoutEdicion = True
        Me.RoomsGrid.AsignarLayoutLectura = False
        Me.RoomsGrid.BloquearEdicion = False
        Me.RoomsGrid.DataSource = Me.RoomsBindingSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RoomsGrid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.RoomsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.RoomsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RoomsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance20.ForeColor = System.Drawing.Color.Black
        Me.RoomsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.RoomsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.RoomsGrid.DisplayLayout.Override.HeaderAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.RoomsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RoomsGrid.DisplayLayout.Override.RowAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RoomsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance26
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance27
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance18
        Me.RoomsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.RoomsGrid.Location = New System.Drawing.Point(19, 40)
        Me.RoomsGrid.Name = "GridSalones"
        Me.RoomsGrid.Size = New System.Drawing.Size(743, 276)
        Me.RoomsGrid.TabIndex = 441
        '
        'FK_Config_SyleNex_Precios_Config_SyleNexBindingSource
        '
        Me.RoomsBindingSource.DataMember = "FK_Config_SyleNex_Precios_Config_SyleNex"
        Me.RoomsBindingSource.DataSource = Me.ConfigBindingSource
        '
        'UltraTabPageControl6
        '
        Me.LanguagesTabPage.Controls.Add(Me.LanguagesGrid)
        Me.LanguagesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.LanguagesTabPage.Name = "UltraTabPageControl6"
        Me.LanguagesTabPage.Size = New System.Drawing.Size(779, 370)
        '
        'GridIdiomas
        '
        Me.LanguagesGrid.ArribaAbajo = False
        Me.LanguagesGrid.AsignarLayoutEdicion = True
        Me.LanguagesGrid.AsignarLayoutLectura = False
        Me.LanguagesGrid.BloquearEdicion = False
        Me.LanguagesGrid.DataSource = Me.LanguagesBindingSource
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Appearance = Appearance19
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.LanguagesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LanguagesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LanguagesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.LanguagesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LanguagesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LanguagesGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LanguagesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance30
        Me.LanguagesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.LanguagesGrid.Location = New System.Drawing.Point(150, 38)
        Me.LanguagesGrid.Name = "GridIdiomas"
        Me.LanguagesGrid.Size = New System.Drawing.Size(444, 283)
        Me.LanguagesGrid.TabIndex = 2
        '
        'FK_Config_SyleNex_Idiomas_Config_SyleNexBindingSource
        '
        Me.LanguagesBindingSource.DataMember = "FK_Config_SyleNex_Idiomas_Config_SyleNex"
        Me.LanguagesBindingSource.DataSource = Me.ConfigBindingSource
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(779, 370)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Email)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Telefono)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.NIF)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Provincia)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Poblacion)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Direccion)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Razon_Social)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(18, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(742, 300)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(45, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 15)
        Me.Label21.TabIndex = 446
        Me.Label21.Text = "Teléfono"
        '
        'NIF
        '
        Me.NIF.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "NIF", True))
        Me.NIF.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NIF.Location = New System.Drawing.Point(173, 178)
        Me.NIF.Name = "NIF"
        Me.NIF.Size = New System.Drawing.Size(150, 21)
        Me.NIF.TabIndex = 445
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(45, 180)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 15)
        Me.Label15.TabIndex = 444
        Me.Label15.Text = "N.I.F."
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Provincia", True))
        Me.Provincia.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Provincia.Location = New System.Drawing.Point(173, 151)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(522, 21)
        Me.Provincia.TabIndex = 443
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(45, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 15)
        Me.Label14.TabIndex = 442
        Me.Label14.Text = "Provincia"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Poblacion", True))
        Me.Poblacion.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Poblacion.Location = New System.Drawing.Point(173, 124)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(522, 21)
        Me.Poblacion.TabIndex = 441
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(45, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 15)
        Me.Label13.TabIndex = 440
        Me.Label13.Text = "Población"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Codigo_Postal.Location = New System.Drawing.Point(173, 97)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(76, 21)
        Me.Codigo_Postal.TabIndex = 439
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(45, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 15)
        Me.Label12.TabIndex = 438
        Me.Label12.Text = "Código Postal"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Direccion", True))
        Me.Direccion.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Direccion.Location = New System.Drawing.Point(173, 70)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(522, 21)
        Me.Direccion.TabIndex = 437
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(45, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 15)
        Me.Label11.TabIndex = 436
        Me.Label11.Text = "Dirección"
        '
        'Razon_Social
        '
        Me.Razon_Social.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Razon_Social", True))
        Me.Razon_Social.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Razon_Social.Location = New System.Drawing.Point(173, 43)
        Me.Razon_Social.Name = "Razon_Social"
        Me.Razon_Social.Size = New System.Drawing.Size(522, 21)
        Me.Razon_Social.TabIndex = 435
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(45, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 15)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "Razón Social"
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
        'Marco
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance31
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance32.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance32.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance32.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.Appearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance33.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance33.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance33.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabControl.ClientAreaAppearance = Appearance33
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.LanguagesTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.RoomsTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Location = New System.Drawing.Point(30, 116)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(783, 396)
        Me.MainTabControl.TabIndex = 35
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Gestión"
        UltraTab3.TabPage = Me.RoomsTabPage
        UltraTab3.Text = "Salones Utilizables"
        UltraTab4.TabPage = Me.LanguagesTabPage
        UltraTab4.Text = "Idiomas"
        UltraTab5.TabPage = Me.UltraTabPageControl3
        UltraTab5.Text = "Datos Empresa"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(779, 370)
        '
        'Telefono
        '
        Me.Telefono.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Telefono", True))
        Me.Telefono.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Telefono.Location = New System.Drawing.Point(173, 206)
        Me.Telefono.Name = "Telefono"
        Me.Telefono.Size = New System.Drawing.Size(150, 21)
        Me.Telefono.TabIndex = 461
        '
        'Email
        '
        Me.Email.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Email", True))
        Me.Email.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Email.Location = New System.Drawing.Point(173, 233)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(522, 21)
        Me.Email.TabIndex = 463
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(45, 235)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 15)
        Me.Label22.TabIndex = 462
        Me.Label22.Text = "Email"
        '
        'FK_Config_SyleNexBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_SyleNex"
        Me.ConfigBindingSource.DataSource = Me.DsConfig_SyleNex
        '
        'DsConfig_SyleNex
        '
        Me.DsConfig_SyleNex.DataSetName = "DsConfig_SyleNex"
        Me.DsConfig_SyleNex.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormConfig_SyleNex
        '
        Me.ClientSize = New System.Drawing.Size(842, 531)
        Me.Name = "FormConfig_SyleNex"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RadioPermitido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenPortada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuertoPublico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PublicIpEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Longitud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Latitud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Tipo_Funcionamiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forma_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Cierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal_Asociado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RoomsTabPage.ResumeLayout(False)
        CType(Me.RoomsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LanguagesTabPage.ResumeLayout(False)
        CType(Me.LanguagesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LanguagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Razon_Social, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.Telefono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfig_SyleNex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TerminalBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Nombre_EstablecimientoLabel As System.Windows.Forms.Label
    Friend WithEvents LanguagesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Nombre_Establecimiento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MostrarDesc_SelecIdioma As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Latitud As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Longitud As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LanguagesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TerminalAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Terminal_Asociado As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Empleado As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ZlblEmpleado As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EmployeeMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents BuscarEmpleado As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EmpleadoLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tipo_Cierre As CapaUtil.TellaNoEditorOption
    Friend WithEvents IP_EntradaLabel As System.Windows.Forms.Label
    Friend WithEvents PublicIpEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RoomsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RoomsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DsConfig_SyleNex As CapaDatos.DsConfig_SyleNex
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LanguagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PuertoPublico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Password As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Login As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LlamarAlCamarero As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PedirPagarPorSeparado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImageSearchButton As System.Windows.Forms.Button
    Friend WithEvents Ruta_GraficoLabel As System.Windows.Forms.Label
    Friend WithEvents ImagenPortada As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioPermitido As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MtoFormaPago As CapaUtil.TellaNoBotonMto
    Friend WithEvents Forma_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PaymentMethodLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PaymentMethodSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PermitirPagarPorPartes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tipo_Funcionamiento As CapaUtil.TellaNoEditorOption
    Friend WithEvents ActivarModoTest As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Razon_Social As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NIF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Email As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Telefono As CapaUtil.TellaNoEditorTexto
End Class
