<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComuConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Destino")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Local")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Terminal")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpDatos")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoDatos")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IpWcf")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoWcf")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstanciaSQL")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usuario")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Conexion")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TerminalGrid = New CapaUtil.TellaNoGrid()
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComuConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComuConfigDataSet = New CapaDatos_Comunicaciones.DsComuConfig()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LineGrid = New CapaUtil.TellaNoGrid()
        Me.LineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TerminalParamsGroupBox = New System.Windows.Forms.GroupBox()
        Me.TerminalTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.btn_probar_ftpC = New System.Windows.Forms.Button()
        Me.utxt_usuarioftpC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.utxt_passftpC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.utxt_servidorftpC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FtpDirectoryEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.umsk_Codigo = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.DescripcionEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EmailParamsGroupBox = New System.Windows.Forms.GroupBox()
        Me.SecurityOutputOption = New CapaUtil.TellaNoEditorOption()
        Me.TipoSeguridadEntradaTellaNoEditorOption = New CapaUtil.TellaNoEditorOption()
        Me.gp_opcionesC = New System.Windows.Forms.GroupBox()
        Me.uo_avanzaC = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.utxt_usuarioautC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AuthPasswordEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.TestMailButton = New System.Windows.Forms.Button()
        Me.uchk_opavanzadasC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.utxt_usuario_mailC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.utxt_pass_mailC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.utxt_pop3C = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.umsk_puertopopC = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.utxt_smtpC = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.umsk_puertosmtpC = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.MailAddressEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.MailPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.TerminalGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.LineGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TerminalParamsGroupBox.SuspendLayout()
        CType(Me.TerminalTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TerminalTabControl.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.utxt_usuarioftpC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_passftpC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_servidorftpC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FtpDirectoryEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.EmailParamsGroupBox.SuspendLayout()
        CType(Me.SecurityOutputOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_opcionesC.SuspendLayout()
        CType(Me.uo_avanzaC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_usuarioautC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuthPasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_usuario_mailC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_pass_mailC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_pop3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utxt_smtpC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailAddressEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MailPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MailPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MailPanel, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.TerminalGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(925, 177)
        '
        'TerminalGrid
        '
        Me.TerminalGrid.ArribaAbajo = False
        Me.TerminalGrid.AsignarLayoutEdicion = True
        Me.TerminalGrid.AsignarLayoutLectura = False
        Me.TerminalGrid.BloquearEdicion = False
        Me.TerminalGrid.DataSource = Me.TerminalBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalGrid.DisplayLayout.Appearance = Appearance1
        Me.TerminalGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 138
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 130
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 166
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 161
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 161
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 138
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.TerminalGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TerminalGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TerminalGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.TerminalGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TerminalGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TerminalGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TerminalGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.TerminalGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TerminalGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalGrid.Location = New System.Drawing.Point(5, 3)
        Me.TerminalGrid.Name = "ug_terminales"
        Me.TerminalGrid.Size = New System.Drawing.Size(915, 169)
        Me.TerminalGrid.TabIndex = 0
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "FK_ComuConfig_Lineas_ComuConfig"
        Me.TerminalBindingSource.DataSource = Me.ComuConfigBindingSource
        '
        'ComuConfigBindingSource
        '
        Me.ComuConfigBindingSource.DataMember = "ComuConfig"
        Me.ComuConfigBindingSource.DataSource = Me.ComuConfigDataSet
        '
        'ComuConfigDataSet
        '
        Me.ComuConfigDataSet.DataSetName = "DsComuConfig"
        Me.ComuConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.LineGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(925, 177)
        '
        'LineGrid
        '
        Me.LineGrid.ArribaAbajo = False
        Me.LineGrid.AsignarLayoutEdicion = True
        Me.LineGrid.AsignarLayoutLectura = False
        Me.LineGrid.BloquearEdicion = False
        Me.LineGrid.DataSource = Me.LineBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 60
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Width = 66
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Width = 90
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn10.Width = 81
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Width = 85
        UltraGridColumn12.Header.VisiblePosition = 5
        UltraGridColumn12.Width = 63
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn13.Width = 77
        UltraGridColumn14.Header.VisiblePosition = 7
        UltraGridColumn14.Width = 68
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn15.Width = 68
        UltraGridColumn16.Header.VisiblePosition = 9
        UltraGridColumn16.Width = 75
        UltraGridColumn17.Header.VisiblePosition = 10
        UltraGridColumn17.Width = 85
        UltraGridColumn18.Header.VisiblePosition = 11
        UltraGridColumn18.Width = 76
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.LineGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LineGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LineGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.LineGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LineGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LineGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LineGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.LineGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.LineGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineGrid.Location = New System.Drawing.Point(5, 3)
        Me.LineGrid.Name = "ug_terminalesLC"
        Me.LineGrid.Size = New System.Drawing.Size(915, 183)
        Me.LineGrid.TabIndex = 0
        '
        'LineBindingSource
        '
        Me.LineBindingSource.DataMember = "FK_ComuConfig_LineasLC_ComuConfig"
        Me.LineBindingSource.DataSource = Me.ComuConfigBindingSource
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(18, 12)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 53
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(283, 12)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 55
        Me.DescripcionLabel.Text = "Descripción"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 15)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Usuario"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(450, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 15)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Password"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 15)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Servidor Ftp"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(146, 15)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "Directorio Ftp Recepción"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Usuario"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(349, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 15)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Password"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(22, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 15)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Usuario"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(433, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 15)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Password"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(22, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "POP3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(769, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 15)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Puerto POP3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 15)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "SMTP"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(768, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 15)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Puerto SMTP"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 123)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 15)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Email"
        '
        'TerminalParamsGroupBox
        '
        Me.TerminalParamsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.TerminalParamsGroupBox.Controls.Add(Me.TerminalTabControl)
        Me.TerminalParamsGroupBox.Location = New System.Drawing.Point(5, 361)
        Me.TerminalParamsGroupBox.Name = "GroupBox12"
        Me.TerminalParamsGroupBox.Size = New System.Drawing.Size(949, 224)
        Me.TerminalParamsGroupBox.TabIndex = 60
        Me.TerminalParamsGroupBox.TabStop = False
        Me.TerminalParamsGroupBox.Text = "Parámetros de Terminales"
        '
        'TerminalTabControl
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Me.TerminalTabControl.ActiveTabAppearance = Appearance21
        Me.TerminalTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalTabControl.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TerminalTabControl.ClientAreaAppearance = Appearance23
        Me.TerminalTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TerminalTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TerminalTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.TerminalTabControl.Location = New System.Drawing.Point(7, 15)
        Me.TerminalTabControl.Name = "TellaNoPestanya1"
        Me.TerminalTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TerminalTabControl.Size = New System.Drawing.Size(929, 203)
        Me.TerminalTabControl.TabIndex = 1
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Comunicaciones"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "LineControl"
        Me.TerminalTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.TerminalTabControl.TabStop = False
        Me.TerminalTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(925, 177)
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.btn_probar_ftpC)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.utxt_usuarioftpC)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.utxt_passftpC)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.utxt_servidorftpC)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.FtpDirectoryEditor)
        Me.GroupBox11.Location = New System.Drawing.Point(5, 242)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(949, 113)
        Me.GroupBox11.TabIndex = 59
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Parámetros Transferencia de Ficheros (Ftp)"
        '
        'btn_probar_ftpC
        '
        Me.btn_probar_ftpC.Location = New System.Drawing.Point(823, 20)
        Me.btn_probar_ftpC.Name = "btn_probar_ftpC"
        Me.btn_probar_ftpC.Size = New System.Drawing.Size(113, 52)
        Me.btn_probar_ftpC.TabIndex = 57
        Me.btn_probar_ftpC.Text = "Probar Conexión"
        Me.btn_probar_ftpC.UseVisualStyleBackColor = True
        '
        'utxt_usuarioftpC
        '
        Me.utxt_usuarioftpC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "UsuarioFtp", True))
        Me.utxt_usuarioftpC.Location = New System.Drawing.Point(184, 20)
        Me.utxt_usuarioftpC.Name = "utxt_usuarioftpC"
        Me.utxt_usuarioftpC.Size = New System.Drawing.Size(213, 22)
        Me.utxt_usuarioftpC.TabIndex = 7
        '
        'utxt_passftpC
        '
        Me.utxt_passftpC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "PasswordFtp", True))
        Me.utxt_passftpC.Location = New System.Drawing.Point(545, 20)
        Me.utxt_passftpC.Name = "utxt_passftpC"
        Me.utxt_passftpC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_passftpC.Size = New System.Drawing.Size(273, 22)
        Me.utxt_passftpC.TabIndex = 9
        '
        'utxt_servidorftpC
        '
        Me.utxt_servidorftpC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "ServidorFtp", True))
        Me.utxt_servidorftpC.Location = New System.Drawing.Point(184, 51)
        Me.utxt_servidorftpC.Name = "utxt_servidorftpC"
        Me.utxt_servidorftpC.Size = New System.Drawing.Size(633, 22)
        Me.utxt_servidorftpC.TabIndex = 27
        '
        'FtpDirectoryEditor
        '
        Me.FtpDirectoryEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "DirectorioFtp", True))
        Me.FtpDirectoryEditor.Location = New System.Drawing.Point(184, 82)
        Me.FtpDirectoryEditor.Name = "utxt_directorioftpC"
        Me.FtpDirectoryEditor.Size = New System.Drawing.Size(633, 22)
        Me.FtpDirectoryEditor.TabIndex = 29
        '
        'zbusca_codigo
        '
        Me.zbusca_codigo.CausesValidation = False
        Me.zbusca_codigo.Cfg01_ControlEnlace = Nothing
        Me.zbusca_codigo.Cfg02_TablaSQL = Nothing
        Me.zbusca_codigo.Cfg03_ColumnasSQL = "*"
        Me.zbusca_codigo.Cfg04_WhereSQL = ""
        Me.zbusca_codigo.Cfg05_OrderBySQL = ""
        Me.zbusca_codigo.Cfg06_Enlazado_A_Clave = False
        Me.zbusca_codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zbusca_codigo.Location = New System.Drawing.Point(221, 9)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(41, 21)
        Me.zbusca_codigo.TabIndex = 57
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'umsk_Codigo
        '
        Me.umsk_Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "Codigo", True))
        Me.umsk_Codigo.Location = New System.Drawing.Point(116, 9)
        Me.umsk_Codigo.Name = "umsk_Codigo"
        Me.umsk_Codigo.Size = New System.Drawing.Size(98, 21)
        Me.umsk_Codigo.TabIndex = 54
        '
        'DescripcionEditor
        '
        Me.DescripcionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "Descripcion", True))
        Me.DescripcionEditor.Location = New System.Drawing.Point(383, 8)
        Me.DescripcionEditor.Name = "utxt_Descripcion"
        Me.DescripcionEditor.Size = New System.Drawing.Size(558, 22)
        Me.DescripcionEditor.TabIndex = 56
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CodigoLabel)
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Controls.Add(Me.DescripcionEditor)
        Me.Panel1.Controls.Add(Me.DescripcionLabel)
        Me.Panel1.Controls.Add(Me.umsk_Codigo)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(961, 40)
        Me.Panel1.TabIndex = 59
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TerminalParamsGroupBox)
        Me.Panel2.Controls.Add(Me.GroupBox11)
        Me.Panel2.Controls.Add(Me.EmailParamsGroupBox)
        Me.Panel2.Location = New System.Drawing.Point(6, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(961, 595)
        Me.Panel2.TabIndex = 60
        '
        'EmailParamsGroupBox
        '
        Me.EmailParamsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.EmailParamsGroupBox.Controls.Add(Me.SecurityOutputOption)
        Me.EmailParamsGroupBox.Controls.Add(Me.TipoSeguridadEntradaTellaNoEditorOption)
        Me.EmailParamsGroupBox.Controls.Add(Me.gp_opcionesC)
        Me.EmailParamsGroupBox.Controls.Add(Me.TestMailButton)
        Me.EmailParamsGroupBox.Controls.Add(Me.uchk_opavanzadasC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label16)
        Me.EmailParamsGroupBox.Controls.Add(Me.utxt_usuario_mailC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label17)
        Me.EmailParamsGroupBox.Controls.Add(Me.utxt_pass_mailC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label18)
        Me.EmailParamsGroupBox.Controls.Add(Me.utxt_pop3C)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label19)
        Me.EmailParamsGroupBox.Controls.Add(Me.umsk_puertopopC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label20)
        Me.EmailParamsGroupBox.Controls.Add(Me.utxt_smtpC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label21)
        Me.EmailParamsGroupBox.Controls.Add(Me.umsk_puertosmtpC)
        Me.EmailParamsGroupBox.Controls.Add(Me.Label22)
        Me.EmailParamsGroupBox.Controls.Add(Me.MailAddressEditor)
        Me.EmailParamsGroupBox.Location = New System.Drawing.Point(5, 1)
        Me.EmailParamsGroupBox.Name = "GroupBox9"
        Me.EmailParamsGroupBox.Size = New System.Drawing.Size(949, 235)
        Me.EmailParamsGroupBox.TabIndex = 59
        Me.EmailParamsGroupBox.TabStop = False
        Me.EmailParamsGroupBox.Text = "Parámetros Correo Electrónico (E-Mail)"
        '
        'SecurityOutputOption
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.SecurityOutputOption.Appearance = Appearance24
        Me.SecurityOutputOption.BackColor = System.Drawing.Color.Transparent
        Me.SecurityOutputOption.BloquearEdicion = False
        Me.SecurityOutputOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SecurityOutputOption.CheckedIndex = 0
        Me.SecurityOutputOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "TipoSeguridadSalida", True))
        Me.SecurityOutputOption.ItemAppearance = Appearance25
        ValueListItem1.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem1.DisplayText = "Conexión sin seguridad"
        ValueListItem2.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem2.DisplayText = "STARTTLS (587)"
        Me.SecurityOutputOption.Items.Add(ValueListItem1)
        Me.SecurityOutputOption.Items.Add(ValueListItem2)
        Me.SecurityOutputOption.Location = New System.Drawing.Point(436, 92)
        Me.SecurityOutputOption.Name = "TipoSeguridadSalidaTellaNoEditorOption"
        Me.SecurityOutputOption.Size = New System.Drawing.Size(327, 21)
        Me.SecurityOutputOption.TabIndex = 59
        Me.SecurityOutputOption.Text = "Conexión sin seguridad"
        '
        'TipoSeguridadEntradaTellaNoEditorOption
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.TipoSeguridadEntradaTellaNoEditorOption.Appearance = Appearance26
        Me.TipoSeguridadEntradaTellaNoEditorOption.BackColor = System.Drawing.Color.Transparent
        Me.TipoSeguridadEntradaTellaNoEditorOption.BloquearEdicion = False
        Me.TipoSeguridadEntradaTellaNoEditorOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoSeguridadEntradaTellaNoEditorOption.CheckedIndex = 0
        Me.TipoSeguridadEntradaTellaNoEditorOption.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "TipoSeguridadEntrada", True))
        Me.TipoSeguridadEntradaTellaNoEditorOption.ItemAppearance = Appearance27
        ValueListItem3.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem3.DisplayText = "Conexión sin seguridad"
        ValueListItem4.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem4.DisplayText = "SSL/TLS (995)"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem3)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Items.Add(ValueListItem4)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Location = New System.Drawing.Point(436, 61)
        Me.TipoSeguridadEntradaTellaNoEditorOption.Name = "TipoSeguridadEntradaTellaNoEditorOption"
        Me.TipoSeguridadEntradaTellaNoEditorOption.Size = New System.Drawing.Size(327, 21)
        Me.TipoSeguridadEntradaTellaNoEditorOption.TabIndex = 58
        Me.TipoSeguridadEntradaTellaNoEditorOption.Text = "Conexión sin seguridad"
        '
        'gp_opcionesC
        '
        Me.gp_opcionesC.Controls.Add(Me.uo_avanzaC)
        Me.gp_opcionesC.Controls.Add(Me.Label2)
        Me.gp_opcionesC.Controls.Add(Me.utxt_usuarioautC)
        Me.gp_opcionesC.Controls.Add(Me.Label14)
        Me.gp_opcionesC.Controls.Add(Me.AuthPasswordEditor)
        Me.gp_opcionesC.Location = New System.Drawing.Point(13, 152)
        Me.gp_opcionesC.Name = "gp_opcionesC"
        Me.gp_opcionesC.Size = New System.Drawing.Size(923, 71)
        Me.gp_opcionesC.TabIndex = 57
        Me.gp_opcionesC.TabStop = False
        '
        'uo_avanzaC
        '
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 9.0!
        Me.uo_avanzaC.Appearance = Appearance28
        Me.uo_avanzaC.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.uo_avanzaC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "SmtpAut", True))
        Appearance29.FontData.BoldAsString = "True"
        Me.uo_avanzaC.ItemAppearance = Appearance29
        ValueListItem5.DataValue = 0
        ValueListItem5.DisplayText = "El servidor Smtp NO require autenticación"
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Usar la configuración actual"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Usar este nombre de usuario y password"
        Me.uo_avanzaC.Items.Add(ValueListItem5)
        Me.uo_avanzaC.Items.Add(ValueListItem6)
        Me.uo_avanzaC.Items.Add(ValueListItem7)
        Me.uo_avanzaC.ItemSpacingHorizontal = 5
        Me.uo_avanzaC.ItemSpacingVertical = 10
        Me.uo_avanzaC.Location = New System.Drawing.Point(5, 10)
        Me.uo_avanzaC.Name = "uo_avanzaC"
        Me.uo_avanzaC.Size = New System.Drawing.Size(890, 23)
        Me.uo_avanzaC.TabIndex = 55
        '
        'utxt_usuarioautC
        '
        Me.utxt_usuarioautC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "UsuarioAut", True))
        Me.utxt_usuarioautC.Location = New System.Drawing.Point(127, 43)
        Me.utxt_usuarioautC.Name = "utxt_usuarioautC"
        Me.utxt_usuarioautC.Size = New System.Drawing.Size(218, 22)
        Me.utxt_usuarioautC.TabIndex = 23
        '
        'AuthPasswordEditor
        '
        Me.AuthPasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "PasswordAut", True))
        Me.AuthPasswordEditor.Location = New System.Drawing.Point(445, 42)
        Me.AuthPasswordEditor.Name = "utxt_passautC"
        Me.AuthPasswordEditor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.AuthPasswordEditor.Size = New System.Drawing.Size(218, 22)
        Me.AuthPasswordEditor.TabIndex = 25
        '
        'TestMailButton
        '
        Me.TestMailButton.Location = New System.Drawing.Point(776, 117)
        Me.TestMailButton.Name = "btn_probar_mailC"
        Me.TestMailButton.Size = New System.Drawing.Size(160, 26)
        Me.TestMailButton.TabIndex = 56
        Me.TestMailButton.Text = "Probar Conexión"
        Me.TestMailButton.UseVisualStyleBackColor = True
        '
        'uchk_opavanzadasC
        '
        Appearance30.FontData.BoldAsString = "True"
        Appearance30.FontData.Name = "Arial"
        Appearance30.FontData.SizeInPoints = 9.0!
        Me.uchk_opavanzadasC.Appearance = Appearance30
        Me.uchk_opavanzadasC.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uchk_opavanzadasC.Location = New System.Drawing.Point(436, 121)
        Me.uchk_opavanzadasC.Name = "uchk_opavanzadasC"
        Me.uchk_opavanzadasC.Size = New System.Drawing.Size(192, 20)
        Me.uchk_opavanzadasC.TabIndex = 53
        Me.uchk_opavanzadasC.Text = "Opciones Avanzadas"
        '
        'utxt_usuario_mailC
        '
        Me.utxt_usuario_mailC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "Usuario", True))
        Me.utxt_usuario_mailC.Location = New System.Drawing.Point(105, 25)
        Me.utxt_usuario_mailC.Name = "utxt_usuario_mailC"
        Me.utxt_usuario_mailC.Size = New System.Drawing.Size(310, 22)
        Me.utxt_usuario_mailC.TabIndex = 7
        '
        'utxt_pass_mailC
        '
        Me.utxt_pass_mailC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "Password", True))
        Me.utxt_pass_mailC.Location = New System.Drawing.Point(516, 25)
        Me.utxt_pass_mailC.Name = "utxt_pass_mailC"
        Me.utxt_pass_mailC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.utxt_pass_mailC.Size = New System.Drawing.Size(310, 22)
        Me.utxt_pass_mailC.TabIndex = 9
        '
        'utxt_pop3C
        '
        Me.utxt_pop3C.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "ServidorPop3", True))
        Me.utxt_pop3C.Location = New System.Drawing.Point(105, 56)
        Me.utxt_pop3C.Name = "utxt_pop3C"
        Me.utxt_pop3C.Size = New System.Drawing.Size(311, 22)
        Me.utxt_pop3C.TabIndex = 11
        '
        'umsk_puertopopC
        '
        Appearance31.TextHAlign = Infragistics.Win.HAlign.Right
        Me.umsk_puertopopC.Appearance = Appearance31
        Me.umsk_puertopopC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "PuertoPop3", True))
        Me.umsk_puertopopC.Location = New System.Drawing.Point(870, 57)
        Me.umsk_puertopopC.Name = "umsk_puertopopC"
        Me.umsk_puertopopC.Size = New System.Drawing.Size(66, 21)
        Me.umsk_puertopopC.TabIndex = 13
        Me.umsk_puertopopC.Text = "110"
        '
        'utxt_smtpC
        '
        Me.utxt_smtpC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "ServidorSmtp", True))
        Me.utxt_smtpC.Location = New System.Drawing.Point(105, 88)
        Me.utxt_smtpC.Name = "utxt_smtpC"
        Me.utxt_smtpC.Size = New System.Drawing.Size(311, 22)
        Me.utxt_smtpC.TabIndex = 15
        '
        'umsk_puertosmtpC
        '
        Appearance32.TextHAlign = Infragistics.Win.HAlign.Right
        Me.umsk_puertosmtpC.Appearance = Appearance32
        Me.umsk_puertosmtpC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "PuertoSmtp", True))
        Me.umsk_puertosmtpC.Location = New System.Drawing.Point(871, 89)
        Me.umsk_puertosmtpC.Name = "umsk_puertosmtpC"
        Me.umsk_puertosmtpC.Size = New System.Drawing.Size(65, 21)
        Me.umsk_puertosmtpC.TabIndex = 17
        Me.umsk_puertosmtpC.Text = "25"
        '
        'MailAddressEditor
        '
        Me.MailAddressEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ComuConfigBindingSource, "Email", True))
        Me.MailAddressEditor.Location = New System.Drawing.Point(105, 119)
        Me.MailAddressEditor.Name = "utxt_mailC"
        Me.MailAddressEditor.Size = New System.Drawing.Size(311, 22)
        Me.MailAddressEditor.TabIndex = 19
        '
        'MailPanel
        '
        Me.MailPanel.BackColor = System.Drawing.Color.White
        Me.MailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailPanel.Controls.Add(Me.Panel1)
        Me.MailPanel.Controls.Add(Me.Panel2)
        Me.MailPanel.Location = New System.Drawing.Point(5, 45)
        Me.MailPanel.Name = "Panel3"
        Me.MailPanel.Size = New System.Drawing.Size(974, 658)
        Me.MailPanel.TabIndex = 61
        '
        'FormComuconfigCent
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormComuconfigCent"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.TerminalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.LineGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TerminalParamsGroupBox.ResumeLayout(False)
        CType(Me.TerminalTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TerminalTabControl.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.utxt_usuarioftpC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_passftpC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_servidorftpC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FtpDirectoryEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.EmailParamsGroupBox.ResumeLayout(False)
        Me.EmailParamsGroupBox.PerformLayout()
        CType(Me.SecurityOutputOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoSeguridadEntradaTellaNoEditorOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_opcionesC.ResumeLayout(False)
        Me.gp_opcionesC.PerformLayout()
        CType(Me.uo_avanzaC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_usuarioautC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuthPasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_usuario_mailC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_pass_mailC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_pop3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.utxt_smtpC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailAddressEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MailPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ComuConfigBindingSource As BindingSource
    Friend WithEvents ComuConfigDataSet As CapaDatos_Comunicaciones.DsComuConfig
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents umsk_Codigo As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents DescripcionEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TerminalGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TerminalBindingSource As BindingSource
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents btn_probar_ftpC As Button
    Friend WithEvents utxt_usuarioftpC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents utxt_passftpC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents utxt_servidorftpC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FtpDirectoryEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TerminalParamsGroupBox As GroupBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents EmailParamsGroupBox As GroupBox
    Friend WithEvents gp_opcionesC As GroupBox
    Friend WithEvents uo_avanzaC As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents utxt_usuarioautC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents AuthPasswordEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TestMailButton As Button
    Friend WithEvents uchk_opavanzadasC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents utxt_usuario_mailC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents utxt_pass_mailC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents utxt_pop3C As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents umsk_puertopopC As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents utxt_smtpC As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents umsk_puertosmtpC As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents MailAddressEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents TerminalTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LineBindingSource As BindingSource
    Friend WithEvents LineGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents DescripcionLabel As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TipoSeguridadEntradaTellaNoEditorOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents SecurityOutputOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents MailPanel As Panel
End Class
