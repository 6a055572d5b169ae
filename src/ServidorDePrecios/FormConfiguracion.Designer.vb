<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormConfiguracion
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim MonedaLabel As System.Windows.Forms.Label
        Dim SQL_Nombre_MaquinaLabel As System.Windows.Forms.Label
        Dim SQL_InstanciaLabel As System.Windows.Forms.Label
        Dim SQL_UsuarioLabel As System.Windows.Forms.Label
        Dim SQL_PasswordLabel As System.Windows.Forms.Label
        Dim Num_EmpresaLabel As System.Windows.Forms.Label
        Dim Puerto_UDPLabel As System.Windows.Forms.Label
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LectorPrecio_Config_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IP")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoPrecioDefecto")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfiguracion))
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.MonedaTextBox = New System.Windows.Forms.TextBox()
        Me.LectorPrecio_Config_CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfiguracion = New ServidorDePrecios.DsConfiguracion()
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LectorPrecio_Config_LineasTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.LectorPrecio_Config_LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Puerto_UDPCMtoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ButtonPrueba = New System.Windows.Forms.Button()
        Me.ButtonOpcionesAvanzadas = New System.Windows.Forms.Button()
        Me.GroupBoxOpcionesAvanzada = New System.Windows.Forms.GroupBox()
        Me.SQL_InstanciaTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.SQL_UsuarioTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.Num_EmpresaTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico()
        Me.SQL_PasswordTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UltraOptionSet1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto = New CapaUtil.TellaNoEditorTexto()
        Me.ButtonGuardar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FinalizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PararToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TellaNoPestanya1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ErrorProviderCabecera = New System.Windows.Forms.ErrorProvider(Me.components)
        MonedaLabel = New System.Windows.Forms.Label()
        SQL_Nombre_MaquinaLabel = New System.Windows.Forms.Label()
        SQL_InstanciaLabel = New System.Windows.Forms.Label()
        SQL_UsuarioLabel = New System.Windows.Forms.Label()
        SQL_PasswordLabel = New System.Windows.Forms.Label()
        Num_EmpresaLabel = New System.Windows.Forms.Label()
        Puerto_UDPLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.LectorPrecio_Config_CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LectorPrecio_Config_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LectorPrecio_Config_LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Puerto_UDPCMtoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBoxOpcionesAvanzada.SuspendLayout()
        CType(Me.SQL_InstanciaTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQL_UsuarioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_EmpresaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQL_PasswordTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQL_Nombre_MaquinaTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoPestanya1.SuspendLayout()
        CType(Me.ErrorProviderCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonSalir)
        Me.PanelPie.Controls.Add(Me.ButtonGuardar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 380)
        Me.PanelPie.Size = New System.Drawing.Size(527, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoPestanya1)
        Me.PanelPpal.Size = New System.Drawing.Size(527, 449)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoPestanya1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'MonedaLabel
        '
        MonedaLabel.AutoSize = True
        MonedaLabel.BackColor = System.Drawing.Color.White
        MonedaLabel.Location = New System.Drawing.Point(401, 40)
        MonedaLabel.Name = "MonedaLabel"
        MonedaLabel.Size = New System.Drawing.Size(52, 15)
        MonedaLabel.TabIndex = 6
        MonedaLabel.Text = "Moneda"
        '
        'SQL_Nombre_MaquinaLabel
        '
        SQL_Nombre_MaquinaLabel.AutoSize = True
        SQL_Nombre_MaquinaLabel.BackColor = System.Drawing.Color.White
        SQL_Nombre_MaquinaLabel.Location = New System.Drawing.Point(36, 105)
        SQL_Nombre_MaquinaLabel.Name = "SQL_Nombre_MaquinaLabel"
        SQL_Nombre_MaquinaLabel.Size = New System.Drawing.Size(108, 15)
        SQL_Nombre_MaquinaLabel.TabIndex = 2
        SQL_Nombre_MaquinaLabel.Text = "Servidor de Datos"
        '
        'SQL_InstanciaLabel
        '
        SQL_InstanciaLabel.AutoSize = True
        SQL_InstanciaLabel.BackColor = System.Drawing.Color.White
        SQL_InstanciaLabel.Location = New System.Drawing.Point(6, 31)
        SQL_InstanciaLabel.Name = "SQL_InstanciaLabel"
        SQL_InstanciaLabel.Size = New System.Drawing.Size(59, 15)
        SQL_InstanciaLabel.TabIndex = 4
        SQL_InstanciaLabel.Text = "Instancia"
        '
        'SQL_UsuarioLabel
        '
        SQL_UsuarioLabel.AutoSize = True
        SQL_UsuarioLabel.BackColor = System.Drawing.Color.White
        SQL_UsuarioLabel.Location = New System.Drawing.Point(6, 66)
        SQL_UsuarioLabel.Name = "SQL_UsuarioLabel"
        SQL_UsuarioLabel.Size = New System.Drawing.Size(51, 15)
        SQL_UsuarioLabel.TabIndex = 6
        SQL_UsuarioLabel.Text = "Usuario"
        '
        'SQL_PasswordLabel
        '
        SQL_PasswordLabel.AutoSize = True
        SQL_PasswordLabel.BackColor = System.Drawing.Color.White
        SQL_PasswordLabel.Location = New System.Drawing.Point(6, 98)
        SQL_PasswordLabel.Name = "SQL_PasswordLabel"
        SQL_PasswordLabel.Size = New System.Drawing.Size(65, 15)
        SQL_PasswordLabel.TabIndex = 8
        SQL_PasswordLabel.Text = "Password"
        '
        'Num_EmpresaLabel
        '
        Num_EmpresaLabel.AutoSize = True
        Num_EmpresaLabel.BackColor = System.Drawing.Color.White
        Num_EmpresaLabel.Location = New System.Drawing.Point(6, 131)
        Num_EmpresaLabel.Name = "Num_EmpresaLabel"
        Num_EmpresaLabel.Size = New System.Drawing.Size(58, 15)
        Num_EmpresaLabel.TabIndex = 10
        Num_EmpresaLabel.Text = "Empresa"
        '
        'Puerto_UDPLabel
        '
        Puerto_UDPLabel.AutoSize = True
        Puerto_UDPLabel.BackColor = System.Drawing.Color.White
        Puerto_UDPLabel.Location = New System.Drawing.Point(6, 17)
        Puerto_UDPLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Puerto_UDPLabel.Name = "Puerto_UDPLabel"
        Puerto_UDPLabel.Size = New System.Drawing.Size(72, 15)
        Puerto_UDPLabel.TabIndex = 2
        Puerto_UDPLabel.Text = "Puerto UDP"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(MonedaLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.MonedaTextBox)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.LectorPrecio_Config_LineasTellaNoGrid)
        Me.UltraTabPageControl1.Controls.Add(Puerto_UDPLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Puerto_UDPCMtoEditorNumerico)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(510, 341)
        '
        'MonedaTextBox
        '
        Me.MonedaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LectorPrecio_Config_CabeceraBindingSource, "Moneda", True))
        Me.MonedaTextBox.Location = New System.Drawing.Point(471, 37)
        Me.MonedaTextBox.MaxLength = 3
        Me.MonedaTextBox.Name = "MonedaTextBox"
        Me.MonedaTextBox.Size = New System.Drawing.Size(32, 21)
        Me.MonedaTextBox.TabIndex = 7
        '
        'LectorPrecio_Config_CabeceraBindingSource
        '
        Me.LectorPrecio_Config_CabeceraBindingSource.DataMember = "LectorPrecio_Config_Cabecera"
        Me.LectorPrecio_Config_CabeceraBindingSource.DataSource = Me.DsConfiguracion
        '
        'DsConfiguracion
        '
        Me.DsConfiguracion.DataSetName = "DsConfiguracion"
        Me.DsConfiguracion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(403, 6)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(100, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 6
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        Me.CodigoTellaNoEditorNumerico.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Dispositivo"
        '
        'LectorPrecio_Config_LineasTellaNoGrid
        '
        Me.LectorPrecio_Config_LineasTellaNoGrid.ArribaAbajo = False
        Me.LectorPrecio_Config_LineasTellaNoGrid.AsignarLayoutEdicion = True
        Me.LectorPrecio_Config_LineasTellaNoGrid.AsignarLayoutLectura = False
        Me.LectorPrecio_Config_LineasTellaNoGrid.BloquearEdicion = False
        Me.LectorPrecio_Config_LineasTellaNoGrid.DataSource = Me.LectorPrecio_Config_LineasBindingSource
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 67
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 70
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 128
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 73
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 137
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance5
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance12
        Me.LectorPrecio_Config_LineasTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LectorPrecio_Config_LineasTellaNoGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LectorPrecio_Config_LineasTellaNoGrid.Location = New System.Drawing.Point(9, 70)
        Me.LectorPrecio_Config_LineasTellaNoGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.LectorPrecio_Config_LineasTellaNoGrid.Name = "LectorPrecio_Config_LineasTellaNoGrid"
        Me.LectorPrecio_Config_LineasTellaNoGrid.Size = New System.Drawing.Size(494, 264)
        Me.LectorPrecio_Config_LineasTellaNoGrid.TabIndex = 4
        '
        'LectorPrecio_Config_LineasBindingSource
        '
        Me.LectorPrecio_Config_LineasBindingSource.DataMember = "LectorPrecio_Config_Lineas"
        Me.LectorPrecio_Config_LineasBindingSource.DataSource = Me.DsConfiguracion
        '
        'Puerto_UDPCMtoEditorNumerico
        '
        Me.Puerto_UDPCMtoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "Puerto_UDP", True))
        Me.Puerto_UDPCMtoEditorNumerico.Location = New System.Drawing.Point(86, 13)
        Me.Puerto_UDPCMtoEditorNumerico.Margin = New System.Windows.Forms.Padding(4)
        Me.Puerto_UDPCMtoEditorNumerico.Name = "Puerto_UDPCMtoEditorNumerico"
        Me.Puerto_UDPCMtoEditorNumerico.Size = New System.Drawing.Size(150, 22)
        Me.Puerto_UDPCMtoEditorNumerico.TabIndex = 3
        Me.Puerto_UDPCMtoEditorNumerico.Value = Nothing
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonPrueba)
        Me.UltraTabPageControl2.Controls.Add(Me.ButtonOpcionesAvanzadas)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBoxOpcionesAvanzada)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Controls.Add(SQL_Nombre_MaquinaLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.SQL_Nombre_MaquinaTellaNoEditorTexto)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(510, 341)
        '
        'ButtonPrueba
        '
        Me.ButtonPrueba.Location = New System.Drawing.Point(300, 133)
        Me.ButtonPrueba.Name = "ButtonPrueba"
        Me.ButtonPrueba.Size = New System.Drawing.Size(175, 37)
        Me.ButtonPrueba.TabIndex = 16
        Me.ButtonPrueba.Text = "Probar Conexión"
        Me.ButtonPrueba.UseVisualStyleBackColor = True
        '
        'ButtonOpcionesAvanzadas
        '
        Me.ButtonOpcionesAvanzadas.Location = New System.Drawing.Point(39, 133)
        Me.ButtonOpcionesAvanzadas.Name = "ButtonOpcionesAvanzadas"
        Me.ButtonOpcionesAvanzadas.Size = New System.Drawing.Size(175, 37)
        Me.ButtonOpcionesAvanzadas.TabIndex = 15
        Me.ButtonOpcionesAvanzadas.Text = "Opciones Avanzadas"
        Me.ButtonOpcionesAvanzadas.UseVisualStyleBackColor = True
        '
        'GroupBoxOpcionesAvanzada
        '
        Me.GroupBoxOpcionesAvanzada.BackColor = System.Drawing.Color.White
        Me.GroupBoxOpcionesAvanzada.Controls.Add(SQL_InstanciaLabel)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(Me.SQL_InstanciaTellaNoEditorTexto)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(Num_EmpresaLabel)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(Me.SQL_UsuarioTellaNoEditorTexto)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(Me.Num_EmpresaTellaNoEditorNumerico)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(SQL_UsuarioLabel)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(SQL_PasswordLabel)
        Me.GroupBoxOpcionesAvanzada.Controls.Add(Me.SQL_PasswordTellaNoEditorTexto)
        Me.GroupBoxOpcionesAvanzada.Location = New System.Drawing.Point(39, 174)
        Me.GroupBoxOpcionesAvanzada.Name = "GroupBoxOpcionesAvanzada"
        Me.GroupBoxOpcionesAvanzada.Size = New System.Drawing.Size(436, 162)
        Me.GroupBoxOpcionesAvanzada.TabIndex = 14
        Me.GroupBoxOpcionesAvanzada.TabStop = False
        Me.GroupBoxOpcionesAvanzada.Text = "Opciones Avanzadas"
        Me.GroupBoxOpcionesAvanzada.Visible = False
        '
        'SQL_InstanciaTellaNoEditorTexto
        '
        Me.SQL_InstanciaTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "SQL_Instancia", True))
        Me.SQL_InstanciaTellaNoEditorTexto.Location = New System.Drawing.Point(104, 31)
        Me.SQL_InstanciaTellaNoEditorTexto.Name = "SQL_InstanciaTellaNoEditorTexto"
        Me.SQL_InstanciaTellaNoEditorTexto.Size = New System.Drawing.Size(317, 22)
        Me.SQL_InstanciaTellaNoEditorTexto.TabIndex = 5
        '
        'SQL_UsuarioTellaNoEditorTexto
        '
        Me.SQL_UsuarioTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "SQL_Usuario", True))
        Me.SQL_UsuarioTellaNoEditorTexto.Location = New System.Drawing.Point(104, 63)
        Me.SQL_UsuarioTellaNoEditorTexto.Name = "SQL_UsuarioTellaNoEditorTexto"
        Me.SQL_UsuarioTellaNoEditorTexto.Size = New System.Drawing.Size(317, 22)
        Me.SQL_UsuarioTellaNoEditorTexto.TabIndex = 7
        '
        'Num_EmpresaTellaNoEditorNumerico
        '
        Me.Num_EmpresaTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "Num_Empresa", True))
        Me.Num_EmpresaTellaNoEditorNumerico.Location = New System.Drawing.Point(104, 126)
        Me.Num_EmpresaTellaNoEditorNumerico.Name = "Num_EmpresaTellaNoEditorNumerico"
        Me.Num_EmpresaTellaNoEditorNumerico.Size = New System.Drawing.Size(101, 22)
        Me.Num_EmpresaTellaNoEditorNumerico.TabIndex = 11
        Me.Num_EmpresaTellaNoEditorNumerico.Value = Nothing
        '
        'SQL_PasswordTellaNoEditorTexto
        '
        Me.SQL_PasswordTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "SQL_Password", True))
        Me.SQL_PasswordTellaNoEditorTexto.Location = New System.Drawing.Point(104, 95)
        Me.SQL_PasswordTellaNoEditorTexto.Name = "SQL_PasswordTellaNoEditorTexto"
        Me.SQL_PasswordTellaNoEditorTexto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SQL_PasswordTellaNoEditorTexto.Size = New System.Drawing.Size(317, 22)
        Me.SQL_PasswordTellaNoEditorTexto.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.UltraOptionSet1)
        Me.GroupBox1.Location = New System.Drawing.Point(123, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 93)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Aplicación"
        '
        'UltraOptionSet1
        '
        Me.UltraOptionSet1.BackColor = System.Drawing.Color.White
        Me.UltraOptionSet1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSet1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "Aplicacion", True))
        Me.UltraOptionSet1.ItemAppearance = Appearance16
        ValueListItem1.DataValue = 2
        ValueListItem1.DisplayText = "Comercio"
        ValueListItem2.DataValue = 12
        ValueListItem2.DisplayText = "Comercio y Gestión"
        ValueListItem3.DataValue = 8
        ValueListItem3.DisplayText = "Talla y Color"
        Me.UltraOptionSet1.Items.Add(ValueListItem1)
        Me.UltraOptionSet1.Items.Add(ValueListItem2)
        Me.UltraOptionSet1.Items.Add(ValueListItem3)
        Me.UltraOptionSet1.Location = New System.Drawing.Point(17, 20)
        Me.UltraOptionSet1.Name = "UltraOptionSet1"
        Me.UltraOptionSet1.Size = New System.Drawing.Size(190, 52)
        Me.UltraOptionSet1.TabIndex = 12
        '
        'SQL_Nombre_MaquinaTellaNoEditorTexto
        '
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LectorPrecio_Config_CabeceraBindingSource, "SQL_Nombre_Maquina", True))
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto.Location = New System.Drawing.Point(180, 102)
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto.Name = "SQL_Nombre_MaquinaTellaNoEditorTexto"
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto.Size = New System.Drawing.Size(295, 22)
        Me.SQL_Nombre_MaquinaTellaNoEditorTexto.TabIndex = 3
        '
        'ButtonGuardar
        '
        Me.ButtonGuardar.Appearance = Appearance13
        Me.ButtonGuardar.BackColor = System.Drawing.Color.Transparent
        Me.ButtonGuardar.ConHover = True
        Me.ButtonGuardar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonGuardar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGuardar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Save
        Me.ButtonGuardar.Image = Nothing
        Me.ButtonGuardar.Location = New System.Drawing.Point(323, 14)
        Me.ButtonGuardar.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonGuardar.Name = "ButtonGuardar"
        Me.ButtonGuardar.PressedAppearance = Appearance13
        Me.ButtonGuardar.Size = New System.Drawing.Size(157, 39)
        Me.ButtonGuardar.TabIndex = 16
        Me.ButtonGuardar.Text = "GUARDAR"
        Me.ButtonGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonGuardar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'ButtonSalir
        '
        Me.ButtonSalir.Appearance = Appearance17
        Me.ButtonSalir.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSalir.ConHover = True
        Me.ButtonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ButtonSalir.Image = Nothing
        Me.ButtonSalir.Location = New System.Drawing.Point(44, 14)
        Me.ButtonSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.PressedAppearance = Appearance17
        Me.ButtonSalir.Size = New System.Drawing.Size(157, 39)
        Me.ButtonSalir.TabIndex = 17
        Me.ButtonSalir.Text = "SALIR"
        Me.ButtonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Servidor Precios RENVEREL"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FinalizarToolStripMenuItem, Me.IniciarToolStripMenuItem, Me.PararToolStripMenuItem, Me.ConfigurarToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(132, 92)
        '
        'FinalizarToolStripMenuItem
        '
        Me.FinalizarToolStripMenuItem.Name = "FinalizarToolStripMenuItem"
        Me.FinalizarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.FinalizarToolStripMenuItem.Text = "Finalizar"
        '
        'IniciarToolStripMenuItem
        '
        Me.IniciarToolStripMenuItem.Name = "IniciarToolStripMenuItem"
        Me.IniciarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.IniciarToolStripMenuItem.Text = "Iniciar"
        '
        'PararToolStripMenuItem
        '
        Me.PararToolStripMenuItem.Name = "PararToolStripMenuItem"
        Me.PararToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.PararToolStripMenuItem.Text = "Parar"
        '
        'ConfigurarToolStripMenuItem
        '
        Me.ConfigurarToolStripMenuItem.Name = "ConfigurarToolStripMenuItem"
        Me.ConfigurarToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ConfigurarToolStripMenuItem.Text = "Configurar"
        '
        'TellaNoPestanya1
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.TellaNoPestanya1.ActiveTabAppearance = Appearance18
        Me.TellaNoPestanya1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.Appearance = Appearance14
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TellaNoPestanya1.ClientAreaAppearance = Appearance19
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl1)
        Me.TellaNoPestanya1.Controls.Add(Me.UltraTabPageControl2)
        Me.TellaNoPestanya1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TellaNoPestanya1.Location = New System.Drawing.Point(7, 8)
        Me.TellaNoPestanya1.Margin = New System.Windows.Forms.Padding(4)
        Me.TellaNoPestanya1.Name = "TellaNoPestanya1"
        Me.TellaNoPestanya1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TellaNoPestanya1.Size = New System.Drawing.Size(514, 367)
        Me.TellaNoPestanya1.TabIndex = 20
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Red y Dispositivos"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Conexión de Datos"
        Me.TellaNoPestanya1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.TellaNoPestanya1.TabStop = False
        Me.TellaNoPestanya1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(510, 341)
        '
        'ErrorProviderCabecera
        '
        Me.ErrorProviderCabecera.ContainerControl = Me
        Me.ErrorProviderCabecera.DataSource = Me.LectorPrecio_Config_CabeceraBindingSource
        '
        'FormConfiguracion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 449)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormConfiguracion"
        Me.Text = "CONFIGURACIÓN SERVIDOR DE PRECIOS "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.LectorPrecio_Config_CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LectorPrecio_Config_LineasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LectorPrecio_Config_LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Puerto_UDPCMtoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.GroupBoxOpcionesAvanzada.ResumeLayout(False)
        Me.GroupBoxOpcionesAvanzada.PerformLayout()
        CType(Me.SQL_InstanciaTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQL_UsuarioTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_EmpresaTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQL_PasswordTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UltraOptionSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQL_Nombre_MaquinaTellaNoEditorTexto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.TellaNoPestanya1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoPestanya1.ResumeLayout(False)
        CType(Me.ErrorProviderCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsConfiguracion As ServidorDePrecios.DsConfiguracion
    Friend WithEvents LectorPrecio_Config_CabeceraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LectorPrecio_Config_LineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonGuardar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ButtonSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TellaNoPestanya1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LectorPrecio_Config_LineasTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Puerto_UDPCMtoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label1 As Label
    Friend WithEvents Num_EmpresaTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SQL_PasswordTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SQL_UsuarioTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SQL_InstanciaTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SQL_Nombre_MaquinaTellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraOptionSet1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBoxOpcionesAvanzada As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ButtonPrueba As Button
    Friend WithEvents ButtonOpcionesAvanzadas As Button
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico


    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents FinalizarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IniciarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PararToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConfigurarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ErrorProviderCabecera As ErrorProvider
    Friend WithEvents MonedaTextBox As TextBox
End Class
