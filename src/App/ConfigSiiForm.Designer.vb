<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigSiiForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PresentadorNIFLabel As System.Windows.Forms.Label
        Dim PresentadorNombreLabel As System.Windows.Forms.Label
        Dim FechaSII_InicialLabel As System.Windows.Forms.Label
        Dim FechaSII_FinalLabel As System.Windows.Forms.Label
        Dim VersionSIILabel As System.Windows.Forms.Label
        Dim RutaFacturasEmitidasLabel As System.Windows.Forms.Label
        Dim RutaFacturasEmitidasPruebaLabel As System.Windows.Forms.Label
        Dim RutaCobrosEfectivoLabel As System.Windows.Forms.Label
        Dim RutaCobrosEfectivoPruebaLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim RegimenPorDefectoLabel As System.Windows.Forms.Label
        Dim LimiteAgrupacionLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha7 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha8 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regimen")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim scrollBarLook14 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regimen")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim scrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MC_Efectivo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim scrollBarLook7 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FP_Efectivo")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim scrollBarLook8 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TipoCertificado = New CapaUtil.TellaNoEditorCombo()
        Me.SiiConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsSII_Config()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DeleteTestDataButton = New CapaUtil.TellaNoBotonClick()
        Me.ModoPruebas = New CapaUtil.TellaNoEditorCheck()
        Me.cmdProbarCertificado = New CapaUtil.TellaNoBotonClick()
        Me.RutaCobrosEfectivoPrueba = New CapaUtil.TellaNoEditorTexto()
        Me.RutaCobrosEfectivo = New CapaUtil.TellaNoEditorTexto()
        Me.RutaFacturasEmitidasPrueba = New CapaUtil.TellaNoEditorTexto()
        Me.RutaFacturasEmitidas = New CapaUtil.TellaNoEditorTexto()
        Me.VersionSII = New CapaUtil.TellaNoEditorNumerico()
        Me.FechaSII_Final = New CapaUtil.TellaNoEditorFecha()
        Me.FechaSII_Inicial = New CapaUtil.TellaNoEditorFecha()
        Me.PresentadorNIF = New CapaUtil.TellaNoEditorTexto()
        Me.PresentadorNombre = New CapaUtil.TellaNoEditorTexto()
        Me.InvoicesTab = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LoadSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.LoadTerminalsButton = New CapaUtil.TellaNoBotonClick()
        Me.InvoicesTitleLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.RegimenPorDefecto = New CapaUtil.TellaNoEditorCombo()
        Me.LimiteAgrupacion = New CapaUtil.TellaNoEditorNumerico()
        Me.SeriesGrid = New CapaUtil.TellaNoGrid()
        Me.SeriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalsGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.CashMethodsGrid = New CapaUtil.TellaNoGrid()
        Me.CashMethodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashTitleLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.CashFormsGrid = New CapaUtil.TellaNoGrid()
        Me.CashFormsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.SecondaryTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TestModeLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.Perfil = New CapaUtil.TellaNoEditorNumerico()
        PresentadorNIFLabel = New System.Windows.Forms.Label()
        PresentadorNombreLabel = New System.Windows.Forms.Label()
        FechaSII_InicialLabel = New System.Windows.Forms.Label()
        FechaSII_FinalLabel = New System.Windows.Forms.Label()
        VersionSIILabel = New System.Windows.Forms.Label()
        RutaFacturasEmitidasLabel = New System.Windows.Forms.Label()
        RutaFacturasEmitidasPruebaLabel = New System.Windows.Forms.Label()
        RutaCobrosEfectivoLabel = New System.Windows.Forms.Label()
        RutaCobrosEfectivoPruebaLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        RegimenPorDefectoLabel = New System.Windows.Forms.Label()
        LimiteAgrupacionLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.TipoCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiiConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RutaCobrosEfectivoPrueba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RutaCobrosEfectivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RutaFacturasEmitidasPrueba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RutaFacturasEmitidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VersionSII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaSII_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaSII_Inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresentadorNIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresentadorNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvoicesTab.SuspendLayout()
        CType(Me.RegimenPorDefecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimiteAgrupacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.CashMethodsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashMethodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashFormsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashFormsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecondaryTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 691)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'PresentadorNIFLabel
        '
        PresentadorNIFLabel.AutoSize = True
        PresentadorNIFLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PresentadorNIFLabel.Location = New System.Drawing.Point(21, 26)
        PresentadorNIFLabel.Name = "PresentadorNIFLabel"
        PresentadorNIFLabel.Size = New System.Drawing.Size(101, 15)
        PresentadorNIFLabel.TabIndex = 30
        PresentadorNIFLabel.Text = "Presentador NIF:"
        '
        'PresentadorNombreLabel
        '
        PresentadorNombreLabel.AutoSize = True
        PresentadorNombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PresentadorNombreLabel.Location = New System.Drawing.Point(21, 54)
        PresentadorNombreLabel.Name = "PresentadorNombreLabel"
        PresentadorNombreLabel.Size = New System.Drawing.Size(129, 15)
        PresentadorNombreLabel.TabIndex = 32
        PresentadorNombreLabel.Text = "Presentador Nombre:"
        '
        'FechaSII_InicialLabel
        '
        FechaSII_InicialLabel.AutoSize = True
        FechaSII_InicialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaSII_InicialLabel.Location = New System.Drawing.Point(21, 82)
        FechaSII_InicialLabel.Name = "FechaSII_InicialLabel"
        FechaSII_InicialLabel.Size = New System.Drawing.Size(97, 15)
        FechaSII_InicialLabel.TabIndex = 36
        FechaSII_InicialLabel.Text = "Fecha SII Inicial:"
        '
        'FechaSII_FinalLabel
        '
        FechaSII_FinalLabel.AutoSize = True
        FechaSII_FinalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaSII_FinalLabel.Location = New System.Drawing.Point(21, 110)
        FechaSII_FinalLabel.Name = "FechaSII_FinalLabel"
        FechaSII_FinalLabel.Size = New System.Drawing.Size(90, 15)
        FechaSII_FinalLabel.TabIndex = 38
        FechaSII_FinalLabel.Text = "Fecha SII Final:"
        '
        'VersionSIILabel
        '
        VersionSIILabel.AutoSize = True
        VersionSIILabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VersionSIILabel.Location = New System.Drawing.Point(23, 341)
        VersionSIILabel.Name = "VersionSIILabel"
        VersionSIILabel.Size = New System.Drawing.Size(70, 15)
        VersionSIILabel.TabIndex = 42
        VersionSIILabel.Text = "Version SII:"
        VersionSIILabel.Visible = False
        '
        'RutaFacturasEmitidasLabel
        '
        RutaFacturasEmitidasLabel.AutoSize = True
        RutaFacturasEmitidasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RutaFacturasEmitidasLabel.Location = New System.Drawing.Point(23, 370)
        RutaFacturasEmitidasLabel.Name = "RutaFacturasEmitidasLabel"
        RutaFacturasEmitidasLabel.Size = New System.Drawing.Size(141, 15)
        RutaFacturasEmitidasLabel.TabIndex = 43
        RutaFacturasEmitidasLabel.Text = "Ruta Facturas Emitidas:"
        RutaFacturasEmitidasLabel.Visible = False
        '
        'RutaFacturasEmitidasPruebaLabel
        '
        RutaFacturasEmitidasPruebaLabel.AutoSize = True
        RutaFacturasEmitidasPruebaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RutaFacturasEmitidasPruebaLabel.Location = New System.Drawing.Point(23, 399)
        RutaFacturasEmitidasPruebaLabel.Name = "RutaFacturasEmitidasPruebaLabel"
        RutaFacturasEmitidasPruebaLabel.Size = New System.Drawing.Size(185, 15)
        RutaFacturasEmitidasPruebaLabel.TabIndex = 46
        RutaFacturasEmitidasPruebaLabel.Text = "Ruta Facturas Emitidas Prueba:"
        RutaFacturasEmitidasPruebaLabel.Visible = False
        '
        'RutaCobrosEfectivoLabel
        '
        RutaCobrosEfectivoLabel.AutoSize = True
        RutaCobrosEfectivoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RutaCobrosEfectivoLabel.Location = New System.Drawing.Point(23, 428)
        RutaCobrosEfectivoLabel.Name = "RutaCobrosEfectivoLabel"
        RutaCobrosEfectivoLabel.Size = New System.Drawing.Size(128, 15)
        RutaCobrosEfectivoLabel.TabIndex = 48
        RutaCobrosEfectivoLabel.Text = "Ruta Cobros Efectivo:"
        RutaCobrosEfectivoLabel.Visible = False
        '
        'RutaCobrosEfectivoPruebaLabel
        '
        RutaCobrosEfectivoPruebaLabel.AutoSize = True
        RutaCobrosEfectivoPruebaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RutaCobrosEfectivoPruebaLabel.Location = New System.Drawing.Point(23, 457)
        RutaCobrosEfectivoPruebaLabel.Name = "RutaCobrosEfectivoPruebaLabel"
        RutaCobrosEfectivoPruebaLabel.Size = New System.Drawing.Size(172, 15)
        RutaCobrosEfectivoPruebaLabel.TabIndex = 50
        RutaCobrosEfectivoPruebaLabel.Text = "Ruta Cobros Efectivo Prueba:"
        RutaCobrosEfectivoPruebaLabel.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(479, 113)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(99, 15)
        Label2.TabIndex = 58
        Label2.Text = "Series del perfil:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(9, 113)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(125, 15)
        Label1.TabIndex = 57
        Label1.Text = "Terminales del perfil:"
        '
        'RegimenPorDefectoLabel
        '
        RegimenPorDefectoLabel.AutoSize = True
        RegimenPorDefectoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RegimenPorDefectoLabel.Location = New System.Drawing.Point(34, 47)
        RegimenPorDefectoLabel.Name = "RegimenPorDefectoLabel"
        RegimenPorDefectoLabel.Size = New System.Drawing.Size(130, 15)
        RegimenPorDefectoLabel.TabIndex = 44
        RegimenPorDefectoLabel.Text = "Régimen Por Defecto:"
        '
        'LimiteAgrupacionLabel
        '
        LimiteAgrupacionLabel.AutoSize = True
        LimiteAgrupacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LimiteAgrupacionLabel.Location = New System.Drawing.Point(34, 74)
        LimiteAgrupacionLabel.Name = "LimiteAgrupacionLabel"
        LimiteAgrupacionLabel.Size = New System.Drawing.Size(113, 15)
        LimiteAgrupacionLabel.TabIndex = 42
        LimiteAgrupacionLabel.Text = "Límite Agrupación:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(475, 47)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(166, 15)
        Label4.TabIndex = 60
        Label4.Text = "Medios de cobro al contado:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(22, 49)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(163, 15)
        Label3.TabIndex = 58
        Label3.Text = "Formas de pago al contado:"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Label5)
        Me.UltraTabPageControl2.Controls.Add(Me.TipoCertificado)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.cmdProbarCertificado)
        Me.UltraTabPageControl2.Controls.Add(RutaCobrosEfectivoPruebaLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.RutaCobrosEfectivoPrueba)
        Me.UltraTabPageControl2.Controls.Add(RutaCobrosEfectivoLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.RutaCobrosEfectivo)
        Me.UltraTabPageControl2.Controls.Add(RutaFacturasEmitidasPruebaLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.RutaFacturasEmitidasPrueba)
        Me.UltraTabPageControl2.Controls.Add(RutaFacturasEmitidasLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.RutaFacturasEmitidas)
        Me.UltraTabPageControl2.Controls.Add(VersionSIILabel)
        Me.UltraTabPageControl2.Controls.Add(Me.VersionSII)
        Me.UltraTabPageControl2.Controls.Add(FechaSII_FinalLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.FechaSII_Final)
        Me.UltraTabPageControl2.Controls.Add(FechaSII_InicialLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.FechaSII_Inicial)
        Me.UltraTabPageControl2.Controls.Add(PresentadorNombreLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.PresentadorNIF)
        Me.UltraTabPageControl2.Controls.Add(Me.PresentadorNombre)
        Me.UltraTabPageControl2.Controls.Add(PresentadorNIFLabel)
        Me.UltraTabPageControl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(949, 520)
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(21, 140)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 15)
        Label5.TabIndex = 55
        Label5.Text = "Tipo de Certificado:"
        '
        'TipoCertificado
        '
        appearance74.BackColor = System.Drawing.Color.White
        appearance74.BackColorDisabled = System.Drawing.Color.White
        Me.TipoCertificado.Appearance = appearance74
        Me.TipoCertificado.BackColor = System.Drawing.Color.White
        Me.TipoCertificado.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "TipoCertificado", True))
        Me.TipoCertificado.Location = New System.Drawing.Point(159, 136)
        Me.TipoCertificado.Name = "TipoCertificado"
        Me.TipoCertificado.Size = New System.Drawing.Size(312, 22)
        Me.TipoCertificado.TabIndex = 56
        '
        'SiiConfigBindingSource
        '
        Me.SiiConfigBindingSource.DataMember = "SII_Config"
        Me.SiiConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsSII_Config"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DeleteTestDataButton)
        Me.GroupBox1.Controls.Add(Me.ModoPruebas)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(531, 80)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Modo Pruebas"
        '
        'DeleteTestDataButton
        '
        Me.DeleteTestDataButton.Location = New System.Drawing.Point(150, 19)
        Me.DeleteTestDataButton.Name = "cmbBorrarDatosPrueba"
        Me.DeleteTestDataButton.Size = New System.Drawing.Size(201, 45)
        Me.DeleteTestDataButton.TabIndex = 53
        Me.DeleteTestDataButton.Text = "Borrar datos de prueba de la base de datos intermedia"
        Me.DeleteTestDataButton.UseVisualStyleBackColor = True
        '
        'ModoPruebas
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.ModoPruebas.Appearance = Appearance10
        Me.ModoPruebas.BackColor = System.Drawing.Color.Transparent
        Me.ModoPruebas.BitAsociado = 0
        Me.ModoPruebas.BloquearEdicion = False
        Me.ModoPruebas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SiiConfigBindingSource, "ModoPruebas", True))
        Me.ModoPruebas.Location = New System.Drawing.Point(12, 32)
        Me.ModoPruebas.Name = "ModoPruebas"
        Me.ModoPruebas.Size = New System.Drawing.Size(120, 20)
        Me.ModoPruebas.TabIndex = 29
        Me.ModoPruebas.Text = "Modo Pruebas"
        '
        'cmdProbarCertificado
        '
        Me.cmdProbarCertificado.Location = New System.Drawing.Point(480, 135)
        Me.cmdProbarCertificado.Name = "cmdProbarCertificado"
        Me.cmdProbarCertificado.Size = New System.Drawing.Size(146, 24)
        Me.cmdProbarCertificado.TabIndex = 52
        Me.cmdProbarCertificado.Text = "Probar Certificado"
        Me.cmdProbarCertificado.UseVisualStyleBackColor = True
        '
        'RutaCobrosEfectivoPrueba
        '
        Me.RutaCobrosEfectivoPrueba.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "RutaCobrosEfectivoPrueba", True))
        Me.RutaCobrosEfectivoPrueba.Location = New System.Drawing.Point(214, 453)
        Me.RutaCobrosEfectivoPrueba.Name = "RutaCobrosEfectivoPrueba"
        Me.RutaCobrosEfectivoPrueba.Size = New System.Drawing.Size(433, 22)
        Me.RutaCobrosEfectivoPrueba.TabIndex = 51
        Me.RutaCobrosEfectivoPrueba.Visible = False
        '
        'RutaCobrosEfectivo
        '
        Me.RutaCobrosEfectivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "RutaCobrosEfectivo", True))
        Me.RutaCobrosEfectivo.Location = New System.Drawing.Point(214, 424)
        Me.RutaCobrosEfectivo.Name = "RutaCobrosEfectivo"
        Me.RutaCobrosEfectivo.Size = New System.Drawing.Size(433, 22)
        Me.RutaCobrosEfectivo.TabIndex = 49
        Me.RutaCobrosEfectivo.Visible = False
        '
        'RutaFacturasEmitidasPrueba
        '
        Me.RutaFacturasEmitidasPrueba.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "RutaFacturasEmitidasPrueba", True))
        Me.RutaFacturasEmitidasPrueba.Location = New System.Drawing.Point(214, 395)
        Me.RutaFacturasEmitidasPrueba.Name = "RutaFacturasEmitidasPrueba"
        Me.RutaFacturasEmitidasPrueba.Size = New System.Drawing.Size(433, 22)
        Me.RutaFacturasEmitidasPrueba.TabIndex = 47
        Me.RutaFacturasEmitidasPrueba.Visible = False
        '
        'RutaFacturasEmitidas
        '
        Me.RutaFacturasEmitidas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "RutaFacturasEmitidas", True))
        Me.RutaFacturasEmitidas.Location = New System.Drawing.Point(214, 366)
        Me.RutaFacturasEmitidas.Name = "RutaFacturasEmitidas"
        Me.RutaFacturasEmitidas.Size = New System.Drawing.Size(433, 22)
        Me.RutaFacturasEmitidas.TabIndex = 45
        Me.RutaFacturasEmitidas.Visible = False
        '
        'VersionSII
        '
        Me.VersionSII.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "VersionSII", True))
        Me.VersionSII.Location = New System.Drawing.Point(214, 337)
        Me.VersionSII.Name = "VersionSII"
        Me.VersionSII.Size = New System.Drawing.Size(47, 22)
        Me.VersionSII.TabIndex = 44
        Me.VersionSII.Value = Nothing
        Me.VersionSII.Visible = False
        '
        'FechaSII_Final
        '
        appearance73.BackColor = System.Drawing.Color.White
        appearance73.BackColorDisabled = System.Drawing.Color.White
        Me.FechaSII_Final.Appearance = appearance73
        Me.FechaSII_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "FechaSII_Final", True))
        Me.FechaSII_Final.DataFilter = FiltroGridFecha7
        Me.FechaSII_Final.Location = New System.Drawing.Point(159, 106)
        Me.FechaSII_Final.Name = "FechaSII_Final"
        Me.FechaSII_Final.Size = New System.Drawing.Size(97, 22)
        Me.FechaSII_Final.TabIndex = 39
        '
        'FechaSII_Inicial
        '
        appearance70.BackColor = System.Drawing.Color.White
        appearance70.BackColorDisabled = System.Drawing.Color.White
        Me.FechaSII_Inicial.Appearance = appearance70
        Me.FechaSII_Inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "FechaSII_Inicial", True))
        Me.FechaSII_Inicial.DataFilter = FiltroGridFecha8
        Me.FechaSII_Inicial.Location = New System.Drawing.Point(159, 78)
        Me.FechaSII_Inicial.Name = "FechaSII_Inicial"
        Me.FechaSII_Inicial.Size = New System.Drawing.Size(97, 22)
        Me.FechaSII_Inicial.TabIndex = 37
        '
        'PresentadorNIF
        '
        Me.PresentadorNIF.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "PresentadorNIF", True))
        Me.PresentadorNIF.Location = New System.Drawing.Point(159, 22)
        Me.PresentadorNIF.Name = "PresentadorNIF"
        Me.PresentadorNIF.Size = New System.Drawing.Size(100, 22)
        Me.PresentadorNIF.TabIndex = 31
        '
        'PresentadorNombre
        '
        Me.PresentadorNombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "PresentadorNombre", True))
        Me.PresentadorNombre.Location = New System.Drawing.Point(159, 50)
        Me.PresentadorNombre.Name = "PresentadorNombre"
        Me.PresentadorNombre.Size = New System.Drawing.Size(370, 22)
        Me.PresentadorNombre.TabIndex = 34
        '
        'InvoicesTab
        '
        Me.InvoicesTab.Controls.Add(Me.LoadSeriesButton)
        Me.InvoicesTab.Controls.Add(Me.LoadTerminalsButton)
        Me.InvoicesTab.Controls.Add(Label2)
        Me.InvoicesTab.Controls.Add(Label1)
        Me.InvoicesTab.Controls.Add(Me.InvoicesTitleLabel)
        Me.InvoicesTab.Controls.Add(RegimenPorDefectoLabel)
        Me.InvoicesTab.Controls.Add(Me.RegimenPorDefecto)
        Me.InvoicesTab.Controls.Add(LimiteAgrupacionLabel)
        Me.InvoicesTab.Controls.Add(Me.LimiteAgrupacion)
        Me.InvoicesTab.Controls.Add(Me.SeriesGrid)
        Me.InvoicesTab.Controls.Add(Me.TerminalsGrid)
        Me.InvoicesTab.Location = New System.Drawing.Point(-10000, -10000)
        Me.InvoicesTab.Name = "UltraTabPageControl4"
        Me.InvoicesTab.Size = New System.Drawing.Size(949, 520)
        '
        'LoadSeriesButton
        '
        Me.LoadSeriesButton.Location = New System.Drawing.Point(661, 108)
        Me.LoadSeriesButton.Name = "cmdCargarSeriesLibres"
        Me.LoadSeriesButton.Size = New System.Drawing.Size(146, 24)
        Me.LoadSeriesButton.TabIndex = 60
        Me.LoadSeriesButton.Text = "Cargar series libres"
        Me.LoadSeriesButton.UseVisualStyleBackColor = True
        '
        'LoadTerminalsButton
        '
        Me.LoadTerminalsButton.Location = New System.Drawing.Point(194, 108)
        Me.LoadTerminalsButton.Name = "cmdCargarTerminalesLibres"
        Me.LoadTerminalsButton.Size = New System.Drawing.Size(147, 24)
        Me.LoadTerminalsButton.TabIndex = 59
        Me.LoadTerminalsButton.Text = "Cargar terminales libres"
        Me.LoadTerminalsButton.UseVisualStyleBackColor = True
        '
        'InvoicesTitleLabel
        '
        Me.InvoicesTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance69.BackColor = System.Drawing.Color.Silver
        appearance69.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance69.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        appearance69.BorderColor = System.Drawing.Color.Navy
        appearance69.BorderColor3DBase = System.Drawing.Color.Red
        appearance69.FontData.BoldAsString = "True"
        appearance69.FontData.Name = "Arial"
        appearance69.FontData.SizeInPoints = 14.0!
        appearance69.ForeColor = System.Drawing.Color.Navy
        appearance69.TextHAlign = Infragistics.Win.HAlign.Center
        appearance69.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.InvoicesTitleLabel.Appearance = appearance69
        Me.InvoicesTitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InvoicesTitleLabel.Location = New System.Drawing.Point(18, 7)
        Me.InvoicesTitleLabel.Name = "Titular"
        Me.InvoicesTitleLabel.Padding = New System.Drawing.Size(10, 0)
        Me.InvoicesTitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InvoicesTitleLabel.Size = New System.Drawing.Size(905, 25)
        Me.InvoicesTitleLabel.TabIndex = 56
        Me.InvoicesTitleLabel.Text = "Control de Facturas Emitidas"
        '
        'RegimenPorDefecto
        '
        appearance138.BackColor = System.Drawing.Color.White
        appearance138.BackColorDisabled = System.Drawing.Color.White
        Me.RegimenPorDefecto.Appearance = appearance138
        Me.RegimenPorDefecto.BackColor = System.Drawing.Color.White
        Me.RegimenPorDefecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "RegimenPorDefecto", True))
        Me.RegimenPorDefecto.Location = New System.Drawing.Point(172, 43)
        Me.RegimenPorDefecto.Name = "RegimenPorDefecto"
        Me.RegimenPorDefecto.Size = New System.Drawing.Size(452, 22)
        Me.RegimenPorDefecto.TabIndex = 45
        '
        'LimiteAgrupacion
        '
        Me.LimiteAgrupacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "LimiteAgrupacion", True))
        Me.LimiteAgrupacion.Location = New System.Drawing.Point(172, 70)
        Me.LimiteAgrupacion.Name = "LimiteAgrupacion"
        Me.LimiteAgrupacion.Size = New System.Drawing.Size(100, 22)
        Me.LimiteAgrupacion.TabIndex = 43
        Me.LimiteAgrupacion.Value = Nothing
        '
        'SeriesGrid
        '
        Me.SeriesGrid.ArribaAbajo = False
        Me.SeriesGrid.AsignarLayoutEdicion = True
        Me.SeriesGrid.AsignarLayoutLectura = False
        Me.SeriesGrid.BloquearEdicion = False
        Me.SeriesGrid.DataSource = Me.SeriesBindingSource
        appearance191.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SeriesGrid.DisplayLayout.Appearance = appearance191
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn23.Header.VisiblePosition = 3
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.SeriesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.SeriesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SeriesGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance192.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        appearance192.ForeColor = System.Drawing.Color.Black
        Me.SeriesGrid.DisplayLayout.Override.ActiveRowAppearance = appearance192
        appearance193.BackColor = System.Drawing.Color.White
        appearance193.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SeriesGrid.DisplayLayout.Override.FixedRowAppearance = appearance193
        appearance194.BackColor = System.Drawing.Color.White
        appearance194.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        appearance194.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance194.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.SeriesGrid.DisplayLayout.Override.HeaderAppearance = appearance194
        appearance195.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SeriesGrid.DisplayLayout.Override.RowAlternateAppearance = appearance195
        appearance196.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SeriesGrid.DisplayLayout.Override.RowAppearance = appearance196
        appearance197.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SeriesGrid.DisplayLayout.Override.RowSelectorAppearance = appearance197
        appearance198.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        scrollBarLook14.Appearance = appearance198
        appearance199.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        scrollBarLook14.ThumbAppearance = appearance199
        appearance200.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        scrollBarLook14.TrackAppearance = appearance200
        Me.SeriesGrid.DisplayLayout.ScrollBarLook = scrollBarLook14
        Me.SeriesGrid.Location = New System.Drawing.Point(479, 137)
        Me.SeriesGrid.Name = "GridSeries"
        Me.SeriesGrid.Size = New System.Drawing.Size(460, 368)
        Me.SeriesGrid.TabIndex = 2
        '
        'SeriesBindingSource
        '
        Me.SeriesBindingSource.DataMember = "FK_SII_ConfigSeries_SII_Config"
        Me.SeriesBindingSource.DataSource = Me.SiiConfigBindingSource
        '
        'TerminalsGrid
        '
        Me.TerminalsGrid.ArribaAbajo = False
        Me.TerminalsGrid.AsignarLayoutEdicion = True
        Me.TerminalsGrid.AsignarLayoutLectura = False
        Me.TerminalsGrid.BloquearEdicion = False
        Me.TerminalsGrid.DataSource = Me.TerminalsBindingSource
        appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Appearance = appearance24
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn26.Header.VisiblePosition = 3
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        Me.TerminalsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.TerminalsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TerminalsGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        appearance25.ForeColor = System.Drawing.Color.Black
        Me.TerminalsGrid.DisplayLayout.Override.ActiveRowAppearance = appearance25
        appearance26.BackColor = System.Drawing.Color.White
        appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalsGrid.DisplayLayout.Override.FixedRowAppearance = appearance26
        appearance27.BackColor = System.Drawing.Color.White
        appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalsGrid.DisplayLayout.Override.HeaderAppearance = appearance27
        appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAlternateAppearance = appearance28
        appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowAppearance = appearance29
        appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalsGrid.DisplayLayout.Override.RowSelectorAppearance = appearance30
        appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        scrollBarLook6.Appearance = appearance41
        appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        scrollBarLook6.ThumbAppearance = appearance42
        appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        scrollBarLook6.TrackAppearance = appearance43
        Me.TerminalsGrid.DisplayLayout.ScrollBarLook = scrollBarLook6
        Me.TerminalsGrid.Location = New System.Drawing.Point(9, 137)
        Me.TerminalsGrid.Name = "GridTerminales"
        Me.TerminalsGrid.Size = New System.Drawing.Size(460, 368)
        Me.TerminalsGrid.TabIndex = 1
        '
        'TerminalsBindingSource
        '
        Me.TerminalsBindingSource.DataMember = "FK_SII_ConfigTerminales_SII_Config"
        Me.TerminalsBindingSource.DataSource = Me.SiiConfigBindingSource
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Label4)
        Me.UltraTabPageControl3.Controls.Add(Me.CashMethodsGrid)
        Me.UltraTabPageControl3.Controls.Add(Label3)
        Me.UltraTabPageControl3.Controls.Add(Me.CashTitleLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.CashFormsGrid)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(949, 520)
        '
        'CashMethodsGrid
        '
        Me.CashMethodsGrid.ArribaAbajo = False
        Me.CashMethodsGrid.AsignarLayoutEdicion = True
        Me.CashMethodsGrid.AsignarLayoutLectura = False
        Me.CashMethodsGrid.BloquearEdicion = False
        Me.CashMethodsGrid.DataSource = Me.CashMethodsBindingSource
        appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashMethodsGrid.DisplayLayout.Appearance = appearance44
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        Me.CashMethodsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.CashMethodsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CashMethodsGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        appearance31.ForeColor = System.Drawing.Color.Black
        Me.CashMethodsGrid.DisplayLayout.Override.ActiveRowAppearance = appearance31
        appearance32.BackColor = System.Drawing.Color.White
        appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.CashMethodsGrid.DisplayLayout.Override.FixedRowAppearance = appearance32
        appearance33.BackColor = System.Drawing.Color.White
        appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.CashMethodsGrid.DisplayLayout.Override.HeaderAppearance = appearance33
        appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CashMethodsGrid.DisplayLayout.Override.RowAlternateAppearance = appearance34
        appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashMethodsGrid.DisplayLayout.Override.RowAppearance = appearance35
        appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashMethodsGrid.DisplayLayout.Override.RowSelectorAppearance = appearance36
        appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        scrollBarLook7.Appearance = appearance37
        appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        scrollBarLook7.ThumbAppearance = appearance38
        appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        scrollBarLook7.TrackAppearance = appearance39
        Me.CashMethodsGrid.DisplayLayout.ScrollBarLook = scrollBarLook7
        Me.CashMethodsGrid.Location = New System.Drawing.Point(476, 71)
        Me.CashMethodsGrid.Name = "GridMediosCobroContado"
        Me.CashMethodsGrid.Size = New System.Drawing.Size(400, 283)
        Me.CashMethodsGrid.TabIndex = 59
        '
        'CashMethodsBindingSource
        '
        Me.CashMethodsBindingSource.DataMember = "FK_SII_ConfigMediosCobroEfectivo_SII_Config"
        Me.CashMethodsBindingSource.DataSource = Me.SiiConfigBindingSource
        '
        'CashTitleLabel
        '
        Me.CashTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance45.BackColor = System.Drawing.Color.Silver
        appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance45.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        appearance45.BorderColor = System.Drawing.Color.Navy
        appearance45.BorderColor3DBase = System.Drawing.Color.Red
        appearance45.FontData.BoldAsString = "True"
        appearance45.FontData.Name = "Arial"
        appearance45.FontData.SizeInPoints = 14.0!
        appearance45.ForeColor = System.Drawing.Color.Navy
        appearance45.TextHAlign = Infragistics.Win.HAlign.Center
        appearance45.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.CashTitleLabel.Appearance = appearance45
        Me.CashTitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CashTitleLabel.Location = New System.Drawing.Point(23, 10)
        Me.CashTitleLabel.Name = "UltraLabel1"
        Me.CashTitleLabel.Padding = New System.Drawing.Size(10, 0)
        Me.CashTitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CashTitleLabel.Size = New System.Drawing.Size(893, 25)
        Me.CashTitleLabel.TabIndex = 57
        Me.CashTitleLabel.Text = "Control de Cobros al Contado"
        '
        'CashFormsGrid
        '
        Me.CashFormsGrid.ArribaAbajo = False
        Me.CashFormsGrid.AsignarLayoutEdicion = True
        Me.CashFormsGrid.AsignarLayoutLectura = False
        Me.CashFormsGrid.BloquearEdicion = False
        Me.CashFormsGrid.DataSource = Me.CashFormsBindingSource
        appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashFormsGrid.DisplayLayout.Appearance = appearance129
        UltraGridColumn28.Header.VisiblePosition = 0
        UltraGridColumn29.Header.VisiblePosition = 1
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn28, UltraGridColumn29, UltraGridColumn30})
        Me.CashFormsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.CashFormsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CashFormsGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        appearance130.ForeColor = System.Drawing.Color.Black
        Me.CashFormsGrid.DisplayLayout.Override.ActiveRowAppearance = appearance130
        appearance131.BackColor = System.Drawing.Color.White
        appearance131.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.CashFormsGrid.DisplayLayout.Override.FixedRowAppearance = appearance131
        appearance132.BackColor = System.Drawing.Color.White
        appearance132.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        appearance132.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance132.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.CashFormsGrid.DisplayLayout.Override.HeaderAppearance = appearance132
        appearance133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CashFormsGrid.DisplayLayout.Override.RowAlternateAppearance = appearance133
        appearance134.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashFormsGrid.DisplayLayout.Override.RowAppearance = appearance134
        appearance135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashFormsGrid.DisplayLayout.Override.RowSelectorAppearance = appearance135
        appearance136.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        scrollBarLook8.Appearance = appearance136
        appearance137.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        scrollBarLook8.ThumbAppearance = appearance137
        appearance139.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        scrollBarLook8.TrackAppearance = appearance139
        Me.CashFormsGrid.DisplayLayout.ScrollBarLook = scrollBarLook8
        Me.CashFormsGrid.Location = New System.Drawing.Point(23, 73)
        Me.CashFormsGrid.Name = "GridFormasPagoContado"
        Me.CashFormsGrid.Size = New System.Drawing.Size(400, 283)
        Me.CashFormsGrid.TabIndex = 1
        '
        'CashFormsBindingSource
        '
        Me.CashFormsBindingSource.DataMember = "FK_SII_ConfigFP_Efectivo_SII_Config"
        Me.CashFormsBindingSource.DataSource = Me.SiiConfigBindingSource
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 666)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(984, 25)
        Me.TellaNoToolStrip1.TabIndex = 32
        Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
        '
        'SecondaryTabs
        '
        appearance189.BackColor = System.Drawing.Color.White
        Me.SecondaryTabs.ActiveTabAppearance = appearance189
        Me.SecondaryTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.SecondaryTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance187.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance187.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance187.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance187.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance187.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SecondaryTabs.Appearance = appearance187
        Me.SecondaryTabs.BackColor = System.Drawing.Color.Transparent
        appearance188.BackColor = System.Drawing.Color.White
        appearance188.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance188.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance188.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance188.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance188.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SecondaryTabs.ClientAreaAppearance = appearance188
        Me.SecondaryTabs.Location = New System.Drawing.Point(0, 0)
        Me.SecondaryTabs.Name = "TellaNoPestanya2"
        Me.SecondaryTabs.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.SecondaryTabs.Size = New System.Drawing.Size(200, 100)
        Me.SecondaryTabs.TabIndex = 0
        Me.SecondaryTabs.TabStop = False
        Me.SecondaryTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(196, 77)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MainTabs)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(5, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(974, 636)
        Me.Panel2.TabIndex = 95
        '
        'MainTabs
        '
        appearance184.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = appearance184
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Me.MainTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance185.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance185.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance185.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance185.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance185.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = appearance185
        Me.MainTabs.BackColor = System.Drawing.Color.Transparent
        appearance186.BackColor = System.Drawing.Color.White
        appearance186.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance186.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance186.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance186.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance186.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = appearance186
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabs.Controls.Add(Me.InvoicesTab)
        Me.MainTabs.Location = New System.Drawing.Point(11, 70)
        Me.MainTabs.Name = "Pestanas"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(953, 546)
        Me.MainTabs.TabIndex = 96
        UltraTab7.TabPage = Me.UltraTabPageControl2
        UltraTab7.Text = "Datos Generales"
        UltraTab8.TabPage = Me.InvoicesTab
        UltraTab8.Text = "Facturas Emitidas"
        UltraTab9.TabPage = Me.UltraTabPageControl3
        UltraTab9.Text = "Cobros Contado"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab7, UltraTab8, UltraTab9})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(949, 520)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TestModeLabel)
        Me.Panel1.Controls.Add(Me.ProfileSearchButton)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Controls.Add(Me.Perfil)
        Me.Panel1.Location = New System.Drawing.Point(12, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(950, 51)
        Me.Panel1.TabIndex = 95
        '
        'TestModeLabel
        '
        Me.TestModeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance190.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        appearance190.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        appearance190.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance190.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        appearance190.BorderColor = System.Drawing.Color.Navy
        appearance190.BorderColor3DBase = System.Drawing.Color.Red
        appearance190.FontData.BoldAsString = "True"
        appearance190.FontData.Name = "Arial"
        appearance190.FontData.SizeInPoints = 14.0!
        appearance190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        appearance190.TextHAlign = Infragistics.Win.HAlign.Center
        appearance190.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TestModeLabel.Appearance = appearance190
        Me.TestModeLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TestModeLabel.Location = New System.Drawing.Point(229, 12)
        Me.TestModeLabel.Name = "UltraLabel2"
        Me.TestModeLabel.Padding = New System.Drawing.Size(10, 0)
        Me.TestModeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestModeLabel.Size = New System.Drawing.Size(687, 25)
        Me.TestModeLabel.TabIndex = 59
        Me.TestModeLabel.Text = "Utilidad en modo de pruebas"
        Me.TestModeLabel.Visible = False
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.CausesValidation = False
        Me.ProfileSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProfileSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProfileSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProfileSearchButton.Cfg04_WhereSQL = ""
        Me.ProfileSearchButton.Cfg05_OrderBySQL = ""
        Me.ProfileSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Location = New System.Drawing.Point(174, 14)
        Me.ProfileSearchButton.Name = "BuscarPerfil"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.ProfileSearchButton.TabIndex = 88
        Me.ProfileSearchButton.TabStop = False
        Me.ProfileSearchButton.Text = "..."
        Me.ProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProfileSearchButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(22, 17)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(37, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Perfil"
        '
        'Perfil
        '
        Me.Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SiiConfigBindingSource, "Perfil", True))
        Me.Perfil.Location = New System.Drawing.Point(86, 14)
        Me.Perfil.Name = "Perfil"
        Me.Perfil.Size = New System.Drawing.Size(82, 22)
        Me.Perfil.TabIndex = 1
        Me.Perfil.Value = Nothing
        '
        'ConfigSiiForm
        '
        Me.ClientSize = New System.Drawing.Size(984, 691)
        Me.Name = "FormConfigSII"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.TipoCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiiConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.RutaCobrosEfectivoPrueba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RutaCobrosEfectivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RutaFacturasEmitidasPrueba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RutaFacturasEmitidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VersionSII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaSII_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaSII_Inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresentadorNIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresentadorNombre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvoicesTab.ResumeLayout(False)
        Me.InvoicesTab.PerformLayout()
        CType(Me.RegimenPorDefecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimiteAgrupacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.CashMethodsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashMethodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashFormsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashFormsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecondaryTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents ConfigDataSet As CapaDatos.DsSII_Config
    Friend WithEvents SiiConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CashFormsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SecondaryTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RutaCobrosEfectivoPrueba As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RutaCobrosEfectivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RutaFacturasEmitidasPrueba As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RutaFacturasEmitidas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents VersionSII As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FechaSII_Final As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaSII_Inicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ModoPruebas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PresentadorNIF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PresentadorNombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents CashFormsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents InvoicesTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RegimenPorDefecto As CapaUtil.TellaNoEditorCombo
    Friend WithEvents LimiteAgrupacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SeriesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TerminalsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CashTitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents InvoicesTitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TestModeLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdProbarCertificado As CapaUtil.TellaNoBotonClick
    Friend WithEvents CashMethodsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CashMethodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LoadSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LoadTerminalsButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeleteTestDataButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TipoCertificado As CapaUtil.TellaNoEditorCombo
End Class
