<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutoFacturaConfigForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_FraSustitutivas")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescSerie")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SerieOrigen")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescSerieOrigen")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Terminal_Escucha = New CapaUtil.TellaNoEditorNumerico()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_Autofactura()
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Intervalo_ConsultaWeb = New CapaUtil.TellaNoEditorNumerico()
        Me.Nif_Empresa = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Identificador = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumeroOrden = New CapaUtil.TellaNoEditorNumerico()
        Me.Logo_Establecimiento = New CapaUtil.TellaNoLabelAsociado()
        Me.LogoPanel = New System.Windows.Forms.Panel()
        Me.LogoImageButton = New CapaUtil.BotonTextoImagen()
        Me.ClearLogoButton = New CapaUtil.TellaNoBotonClick()
        Me.AssignLogoButton = New CapaUtil.TellaNoBotonClick()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ConfigEmailMtoButton = New CapaUtil.TellaNoBotonMto()
        Me.ConfigEmailSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ZlbConfigEmail = New CapaUtil.TellaNoLabelAsociado()
        Me.Codigo_Config_Email = New CapaUtil.TellaNoEditorNumerico()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Nombre_Establecimiento = New CapaUtil.TellaNoEditorTexto()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TerminalsLinkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.BorrarSalir = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Terminal_Escucha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Intervalo_ConsultaWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Identificador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumeroOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogoPanel.SuspendLayout()
        CType(Me.Codigo_Config_Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.TerminalsLinkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(814, 700)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(786, 598)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Terminal_Escucha)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.TerminalBuscar)
        Me.GroupBox2.Controls.Add(Me.TerminalLabel)
        Me.GroupBox2.Controls.Add(Me.TerminalsGrid)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Intervalo_ConsultaWeb)
        Me.GroupBox2.Controls.Add(Me.Nif_Empresa)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Identificador)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NumeroOrden)
        Me.GroupBox2.Controls.Add(Me.Logo_Establecimiento)
        Me.GroupBox2.Controls.Add(Me.LogoPanel)
        Me.GroupBox2.Controls.Add(Me.ClearLogoButton)
        Me.GroupBox2.Controls.Add(Me.AssignLogoButton)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ConfigEmailMtoButton)
        Me.GroupBox2.Controls.Add(Me.ConfigEmailSearchButton)
        Me.GroupBox2.Controls.Add(Me.ZlbConfigEmail)
        Me.GroupBox2.Controls.Add(Me.Codigo_Config_Email)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Nombre_Establecimiento)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(755, 592)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Terminal_Escucha
        '
        Me.Terminal_Escucha.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal_Escucha", True))
        Me.Terminal_Escucha.Location = New System.Drawing.Point(238, 18)
        Me.Terminal_Escucha.Name = "Terminal_Escucha"
        Me.Terminal_Escucha.Size = New System.Drawing.Size(60, 22)
        Me.Terminal_Escucha.TabIndex = 529
        Me.Terminal_Escucha.Value = Nothing
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_AutoFactura"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_Autofactura"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(345, 20)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(373, 21)
        Me.Descripcion.TabIndex = 528
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1500, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(60, 22)
        Me.Codigo.TabIndex = 526
        Me.Codigo.Value = Nothing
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
        Me.TerminalBuscar.Location = New System.Drawing.Point(304, 20)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(35, 20)
        Me.TerminalBuscar.TabIndex = 527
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
        Me.TerminalLabel.Location = New System.Drawing.Point(35, 22)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(125, 15)
        Me.TerminalLabel.TabIndex = 525
        Me.TerminalLabel.Text = "Terminal de Escucha"
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = True
        Me.TerminalsGrid.AsignarLayoutLectura = False
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.TerminalsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance9.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance9.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance15.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance15
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance14
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance13
        Me.TerminalsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TerminalsGrid.Location = New System.Drawing.Point(38, 415)
        Me.TerminalsGrid.Name = "GridTerminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(680, 165)
        Me.TerminalsGrid.TabIndex = 524
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "FK_Config_AutoFactura_Terminales_Config_AutoFactura"
        Me.TerminalsBindingSource.DataSource = Me.ConfigBindingSource
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(35, 348)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(195, 15)
        Me.Label6.TabIndex = 523
        Me.Label6.Text = "Intervalo Consulta Web (minutos)"
        '
        'Intervalo_ConsultaWeb
        '
        Me.Intervalo_ConsultaWeb.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Intervalo_ConsultaWeb", True))
        Me.Intervalo_ConsultaWeb.Location = New System.Drawing.Point(238, 344)
        Me.Intervalo_ConsultaWeb.Name = "Intervalo_ConsultaWeb"
        Me.Intervalo_ConsultaWeb.Size = New System.Drawing.Size(50, 22)
        Me.Intervalo_ConsultaWeb.TabIndex = 522
        Me.Intervalo_ConsultaWeb.Value = Nothing
        '
        'Nif_Empresa
        '
        Me.Nif_Empresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nif_Empresa", True))
        Me.Nif_Empresa.Location = New System.Drawing.Point(585, 345)
        Me.Nif_Empresa.Name = "Nif_Empresa"
        Me.Nif_Empresa.Size = New System.Drawing.Size(133, 22)
        Me.Nif_Empresa.TabIndex = 521
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(382, 348)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(197, 15)
        Me.Label5.TabIndex = 520
        Me.Label5.Text = "Nif Empresa"
        '
        'Identificador
        '
        Me.Identificador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Identificador", True))
        Me.Identificador.Location = New System.Drawing.Point(585, 373)
        Me.Identificador.Name = "Identificador"
        Me.Identificador.Size = New System.Drawing.Size(133, 22)
        Me.Identificador.TabIndex = 519
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(382, 376)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(197, 15)
        Me.Label4.TabIndex = 518
        Me.Label4.Text = "Identificador Local"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 15)
        Me.Label3.TabIndex = 517
        Me.Label3.Text = "Número de Orden"
        '
        'NumeroOrden
        '
        Me.NumeroOrden.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "NumeroOrden", True))
        Me.NumeroOrden.Location = New System.Drawing.Point(238, 372)
        Me.NumeroOrden.Name = "NumeroOrden"
        Me.NumeroOrden.Size = New System.Drawing.Size(50, 22)
        Me.NumeroOrden.TabIndex = 513
        Me.NumeroOrden.Value = Nothing
        '
        'Logo_Establecimiento
        '
        Me.Logo_Establecimiento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Logo_Establecimiento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Logo_Establecimiento.Cfg01_ControlEnlace = Nothing
        Me.Logo_Establecimiento.cfg02_TablaLectura = Nothing
        Me.Logo_Establecimiento.cfg03_ColumnaLectura = Nothing
        Me.Logo_Establecimiento.cfg04_ColumnaMostrar = Nothing
        Me.Logo_Establecimiento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfigBindingSource, "Logo_Establecimiento", True))
        Me.Logo_Establecimiento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logo_Establecimiento.Location = New System.Drawing.Point(238, 289)
        Me.Logo_Establecimiento.Name = "Logo_Establecimiento"
        Me.Logo_Establecimiento.Size = New System.Drawing.Size(480, 20)
        Me.Logo_Establecimiento.TabIndex = 512
        Me.Logo_Establecimiento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Logo_Establecimiento.UseMnemonic = False
        '
        'LogoPanel
        '
        Me.LogoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPanel.Controls.Add(Me.LogoImageButton)
        Me.LogoPanel.Location = New System.Drawing.Point(238, 81)
        Me.LogoPanel.Name = "PanelEjemploLogoEstablecimiento"
        Me.LogoPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.LogoPanel.Size = New System.Drawing.Size(223, 200)
        Me.LogoPanel.TabIndex = 511
        '
        'LogoImageButton
        '
        Me.LogoImageButton.BackColor = System.Drawing.Color.Transparent
        Me.LogoImageButton.Borde = False
        Me.LogoImageButton.ColorBorde = System.Drawing.Color.Black
        Me.LogoImageButton.ColorBordeOle = 0
        Me.LogoImageButton.ColorBoton = System.Drawing.Color.White
        Me.LogoImageButton.ColorBotonOle = 16777215
        Me.LogoImageButton.ColorBotonPulsado = System.Drawing.Color.White
        Me.LogoImageButton.ColorBotonPulsadoOle = 16777215
        Me.LogoImageButton.ColorGradienteAngulo = 90.0!
        Me.LogoImageButton.DataBindings.Add(New System.Windows.Forms.Binding("RutaImagen", Me.ConfigBindingSource, "Logo_Establecimiento", True))
        Me.LogoImageButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoImageButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoImageButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LogoImageButton.ForeColorOle = -2147483630
        Me.LogoImageButton.Imagen = Nothing
        Me.LogoImageButton.ImagenDefault = Nothing
        Me.LogoImageButton.ImagenEscala = 1.0!
        Me.LogoImageButton.Location = New System.Drawing.Point(10, 10)
        Me.LogoImageButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.LogoImageButton.Name = "BtnEjemploLogoEstablecimiento"
        Me.LogoImageButton.Pulsado = False
        Me.LogoImageButton.RadioEsquinas = 16
        Me.LogoImageButton.Reflejo = False
        Me.LogoImageButton.ReflejoAlto = 0.333!
        Me.LogoImageButton.ReflejoAncho = 4.0!
        Me.LogoImageButton.ReflejoAngulo = 135.0!
        Me.LogoImageButton.ReflejoOpacidad = 0.333!
        Me.LogoImageButton.Size = New System.Drawing.Size(201, 178)
        Me.LogoImageButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoImageButton.SombraTexto = False
        Me.LogoImageButton.TabIndex = 120
        Me.LogoImageButton.TipoBoton = 3
        '
        'ClearLogoButton
        '
        Me.ClearLogoButton.CausesValidation = False
        Me.ClearLogoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearLogoButton.Image = My.Resources.Resources.Image52
        Me.ClearLogoButton.Location = New System.Drawing.Point(467, 249)
        Me.ClearLogoButton.Name = "BorrarLogoEstablecimiento"
        Me.ClearLogoButton.Size = New System.Drawing.Size(48, 31)
        Me.ClearLogoButton.TabIndex = 510
        Me.ClearLogoButton.TabStop = False
        Me.ClearLogoButton.UseVisualStyleBackColor = True
        '
        'AssignLogoButton
        '
        Me.AssignLogoButton.CausesValidation = False
        Me.AssignLogoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignLogoButton.Image = My.Resources.Resources.Image05
        Me.AssignLogoButton.Location = New System.Drawing.Point(467, 212)
        Me.AssignLogoButton.Name = "AsignarLogoEstablecimiento"
        Me.AssignLogoButton.Size = New System.Drawing.Size(48, 31)
        Me.AssignLogoButton.TabIndex = 509
        Me.AssignLogoButton.TabStop = False
        Me.AssignLogoButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 15)
        Me.Label2.TabIndex = 444
        Me.Label2.Text = "Configuración Envío Email"
        '
        'ConfigEmailMtoButton
        '
        Me.ConfigEmailMtoButton.CausesValidation = False
        Me.ConfigEmailMtoButton.Cfg01_ControlEnlace = Nothing
        Me.ConfigEmailMtoButton.Cfg02_FormMto = Nothing
        Me.ConfigEmailMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigEmailMtoButton.Location = New System.Drawing.Point(340, 319)
        Me.ConfigEmailMtoButton.Name = "MtoConfigEmail"
        Me.ConfigEmailMtoButton.Size = New System.Drawing.Size(35, 20)
        Me.ConfigEmailMtoButton.TabIndex = 443
        Me.ConfigEmailMtoButton.TabStop = False
        Me.ConfigEmailMtoButton.Text = ">>"
        Me.ConfigEmailMtoButton.UseVisualStyleBackColor = True
        '
        'ConfigEmailSearchButton
        '
        Me.ConfigEmailSearchButton.CausesValidation = False
        Me.ConfigEmailSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ConfigEmailSearchButton.Cfg02_TablaSQL = Nothing
        Me.ConfigEmailSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ConfigEmailSearchButton.Cfg04_WhereSQL = ""
        Me.ConfigEmailSearchButton.Cfg05_OrderBySQL = ""
        Me.ConfigEmailSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ConfigEmailSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfigEmailSearchButton.Location = New System.Drawing.Point(299, 318)
        Me.ConfigEmailSearchButton.Name = "BtnBuscarConfigEmail"
        Me.ConfigEmailSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ConfigEmailSearchButton.TabIndex = 442
        Me.ConfigEmailSearchButton.TabStop = False
        Me.ConfigEmailSearchButton.Text = "..."
        Me.ConfigEmailSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ConfigEmailSearchButton.UseVisualStyleBackColor = True
        '
        'ZlbConfigEmail
        '
        Me.ZlbConfigEmail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZlbConfigEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZlbConfigEmail.Cfg01_ControlEnlace = Nothing
        Me.ZlbConfigEmail.cfg02_TablaLectura = Nothing
        Me.ZlbConfigEmail.cfg03_ColumnaLectura = Nothing
        Me.ZlbConfigEmail.cfg04_ColumnaMostrar = Nothing
        Me.ZlbConfigEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZlbConfigEmail.Location = New System.Drawing.Point(381, 319)
        Me.ZlbConfigEmail.Name = "ZlbConfigEmail"
        Me.ZlbConfigEmail.Size = New System.Drawing.Size(337, 20)
        Me.ZlbConfigEmail.TabIndex = 441
        Me.ZlbConfigEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZlbConfigEmail.UseMnemonic = False
        '
        'Codigo_Config_Email
        '
        Me.Codigo_Config_Email.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo_Config_Email", True))
        Me.Codigo_Config_Email.Location = New System.Drawing.Point(238, 316)
        Me.Codigo_Config_Email.Name = "Codigo_Config_Email"
        Me.Codigo_Config_Email.Size = New System.Drawing.Size(50, 22)
        Me.Codigo_Config_Email.TabIndex = 440
        Me.Codigo_Config_Email.Value = Nothing
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 15)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "Logotipo Establecimiento"
        '
        'Nombre_Establecimiento
        '
        Me.Nombre_Establecimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Nombre_Establecimiento", True))
        Me.Nombre_Establecimiento.Location = New System.Drawing.Point(238, 50)
        Me.Nombre_Establecimiento.Name = "Nombre_Establecimiento"
        Me.Nombre_Establecimiento.Size = New System.Drawing.Size(480, 22)
        Me.Nombre_Establecimiento.TabIndex = 96
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Nombre Esteblecimiento"
        '
        'MainTabControl
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance2
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance5.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance5.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance5.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance5.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance5.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance6.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.ClientAreaAppearance = Appearance6
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 47)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(790, 624)
        Me.MainTabControl.TabIndex = 33
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(786, 598)
        '
        'TerminalsLinkBindingSource
        '
        Me.TerminalsLinkBindingSource.DataMember = "FK_Config_AutoFactura_Terminales_Config_AutoFactura"
        Me.TerminalsLinkBindingSource.DataSource = Me.ConfigBindingSource
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorrarSalir})
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 675)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(814, 25)
        Me.TellaNoToolStrip1.TabIndex = 39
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
        'AutoFacturaConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(814, 700)
        Me.Name = "FormConfig_AutoFactura"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Terminal_Escucha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Intervalo_ConsultaWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Identificador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumeroOrden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogoPanel.ResumeLayout(False)
        CType(Me.Codigo_Config_Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Establecimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.TerminalsLinkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoToolStrip1.ResumeLayout(False)
        Me.TellaNoToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Establecimiento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ConfigEmailMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ConfigEmailSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZlbConfigEmail As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo_Config_Email As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LogoPanel As System.Windows.Forms.Panel
    Friend WithEvents LogoImageButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ClearLogoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AssignLogoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Logo_Establecimiento As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumeroOrden As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Identificador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig_Autofactura
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Nif_Empresa As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Intervalo_ConsultaWeb As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalsLinkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Terminal_Escucha As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents BorrarSalir As ToolStripButton
End Class
