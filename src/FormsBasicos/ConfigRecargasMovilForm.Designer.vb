<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigRecargasMovilForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(511)
        Dim ColScrollRegion2 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(-233)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Operador")
        Dim ColScrollRegion3 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(511)
        Dim ColScrollRegion4 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(-233)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CabeceraTicketExp2 = New CapaUtil.TellaNoEditorCheck
        Me.ConfigSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsConfigRecargasMovil = New CapaDatos.DsConfigRecargasMovil
        Me.CabeceraTicketExp3 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketExp4 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketExp5 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketCen5 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketCen4 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketCen3 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketCen2 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketCen1 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketExp1 = New CapaUtil.TellaNoEditorCheck
        Me.CabeceraTicketLin5 = New CapaUtil.TellaNoEditorTexto
        Me.CabeceraTicketLin4 = New CapaUtil.TellaNoEditorTexto
        Me.CabeceraTicketLin2 = New CapaUtil.TellaNoEditorTexto
        Me.CabeceraTicketLin3 = New CapaUtil.TellaNoEditorTexto
        Me.CabeceraTicketLin1 = New CapaUtil.TellaNoEditorTexto
        Me.ImprimirRecibo = New CapaUtil.TellaNoEditorCheck
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Line1Label = New System.Windows.Forms.Label
        Me.CabeceraTicketLin3Label = New System.Windows.Forms.Label
        Me.CabeceraTicketLin4Label = New System.Windows.Forms.Label
        Me.CabeceraTicketLin2Label = New System.Windows.Forms.Label
        Me.CabeceraTicketLin5Label = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Clave = New CapaUtil.TellaNoEditorTexto
        Me.Label6 = New System.Windows.Forms.Label
        Me.Minorista = New CapaUtil.TellaNoEditorTexto
        Me.PluLabel = New CapaUtil.TellaNoLabelAsociado
        Me.TerminalLabel = New CapaUtil.TellaNoLabelAsociado
        Me.PluRecargasBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico
        Me.PluArticlesButton = New CapaUtil.TellaNoBotonMto
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TerminalSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label2 = New System.Windows.Forms.Label
        Me.Usuario = New CapaUtil.TellaNoEditorTexto
        Me.PLU_Recargas = New CapaUtil.TellaNoEditorNumerico
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OperatorsAddAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OperatorsGrid = New CapaUtil.TellaNoGrid
        Me.OperatorsUpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OperatorsDownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OperatorsEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.OperatorsStartButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesClearAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesClearLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesUpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesDownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesEndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesStartButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.OperatorLinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip
        Me.PrintTicketButton = New System.Windows.Forms.ToolStripButton
        Me.QueryBalanceButton = New System.Windows.Forms.ToolStripButton
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConfigSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigRecargasMovil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraTicketLin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraTicketLin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraTicketLin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraTicketLin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraTicketLin1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Clave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minorista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLU_Recargas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.OperatorsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperatorLinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(739, 508)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(723, 404)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketExp2)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketExp3)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketExp4)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketExp5)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketCen5)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketCen4)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketCen3)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketCen2)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketCen1)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketExp1)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin5)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin4)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin2)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin3)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin1)
        Me.GroupBox1.Controls.Add(Me.ImprimirRecibo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Line1Label)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin3Label)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin4Label)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin2Label)
        Me.GroupBox1.Controls.Add(Me.CabeceraTicketLin5Label)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 172)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(707, 224)
        Me.GroupBox1.TabIndex = 436
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Diseño de la cabecera del ticket"
        '
        'CabeceraTicketExp2
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp2.Appearance = Appearance1
        Me.CabeceraTicketExp2.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp2.BitAsociado = 0
        Me.CabeceraTicketExp2.BloquearEdicion = False
        Me.CabeceraTicketExp2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketExp2", True))
        Me.CabeceraTicketExp2.Location = New System.Drawing.Point(489, 94)
        Me.CabeceraTicketExp2.Name = "CabeceraTicketExp2"
        Me.CabeceraTicketExp2.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketExp2.TabIndex = 83
        '
        'ConfigSource
        '
        Me.ConfigSource.DataMember = "Config_RecargasMovil"
        Me.ConfigSource.DataSource = Me.DsConfigRecargasMovil
        '
        'DsConfigRecargasMovil
        '
        Me.DsConfigRecargasMovil.DataSetName = "DsConfigRecargasMovil"
        Me.DsConfigRecargasMovil.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CabeceraTicketExp3
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp3.Appearance = Appearance2
        Me.CabeceraTicketExp3.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp3.BitAsociado = 0
        Me.CabeceraTicketExp3.BloquearEdicion = False
        Me.CabeceraTicketExp3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketExp3", True))
        Me.CabeceraTicketExp3.Location = New System.Drawing.Point(489, 121)
        Me.CabeceraTicketExp3.Name = "CabeceraTicketExp3"
        Me.CabeceraTicketExp3.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketExp3.TabIndex = 82
        '
        'CabeceraTicketExp4
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp4.Appearance = Appearance3
        Me.CabeceraTicketExp4.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp4.BitAsociado = 0
        Me.CabeceraTicketExp4.BloquearEdicion = False
        Me.CabeceraTicketExp4.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketExp4", True))
        Me.CabeceraTicketExp4.Location = New System.Drawing.Point(489, 148)
        Me.CabeceraTicketExp4.Name = "CabeceraTicketExp4"
        Me.CabeceraTicketExp4.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketExp4.TabIndex = 81
        '
        'CabeceraTicketExp5
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp5.Appearance = Appearance4
        Me.CabeceraTicketExp5.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp5.BitAsociado = 0
        Me.CabeceraTicketExp5.BloquearEdicion = False
        Me.CabeceraTicketExp5.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketExp5", True))
        Me.CabeceraTicketExp5.Location = New System.Drawing.Point(489, 175)
        Me.CabeceraTicketExp5.Name = "CabeceraTicketExp5"
        Me.CabeceraTicketExp5.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketExp5.TabIndex = 80
        '
        'CabeceraTicketCen5
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen5.Appearance = Appearance5
        Me.CabeceraTicketCen5.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen5.BitAsociado = 0
        Me.CabeceraTicketCen5.BloquearEdicion = False
        Me.CabeceraTicketCen5.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketCen5", True))
        Me.CabeceraTicketCen5.Location = New System.Drawing.Point(565, 175)
        Me.CabeceraTicketCen5.Name = "CabeceraTicketCen5"
        Me.CabeceraTicketCen5.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketCen5.TabIndex = 79
        '
        'CabeceraTicketCen4
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen4.Appearance = Appearance6
        Me.CabeceraTicketCen4.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen4.BitAsociado = 0
        Me.CabeceraTicketCen4.BloquearEdicion = False
        Me.CabeceraTicketCen4.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketCen4", True))
        Me.CabeceraTicketCen4.Location = New System.Drawing.Point(565, 148)
        Me.CabeceraTicketCen4.Name = "CabeceraTicketCen4"
        Me.CabeceraTicketCen4.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketCen4.TabIndex = 78
        '
        'CabeceraTicketCen3
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen3.Appearance = Appearance7
        Me.CabeceraTicketCen3.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen3.BitAsociado = 0
        Me.CabeceraTicketCen3.BloquearEdicion = False
        Me.CabeceraTicketCen3.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketCen3", True))
        Me.CabeceraTicketCen3.Location = New System.Drawing.Point(565, 121)
        Me.CabeceraTicketCen3.Name = "CabeceraTicketCen3"
        Me.CabeceraTicketCen3.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketCen3.TabIndex = 77
        '
        'CabeceraTicketCen2
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen2.Appearance = Appearance8
        Me.CabeceraTicketCen2.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen2.BitAsociado = 0
        Me.CabeceraTicketCen2.BloquearEdicion = False
        Me.CabeceraTicketCen2.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketCen2", True))
        Me.CabeceraTicketCen2.Location = New System.Drawing.Point(565, 94)
        Me.CabeceraTicketCen2.Name = "CabeceraTicketCen2"
        Me.CabeceraTicketCen2.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketCen2.TabIndex = 76
        '
        'CabeceraTicketCen1
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen1.Appearance = Appearance9
        Me.CabeceraTicketCen1.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketCen1.BitAsociado = 0
        Me.CabeceraTicketCen1.BloquearEdicion = False
        Me.CabeceraTicketCen1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketCen1", True))
        Me.CabeceraTicketCen1.Location = New System.Drawing.Point(565, 67)
        Me.CabeceraTicketCen1.Name = "CabeceraTicketCen1"
        Me.CabeceraTicketCen1.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketCen1.TabIndex = 75
        '
        'CabeceraTicketExp1
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp1.Appearance = Appearance10
        Me.CabeceraTicketExp1.BackColor = System.Drawing.Color.Transparent
        Me.CabeceraTicketExp1.BitAsociado = 0
        Me.CabeceraTicketExp1.BloquearEdicion = False
        Me.CabeceraTicketExp1.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "CabeceraTicketExp1", True))
        Me.CabeceraTicketExp1.Location = New System.Drawing.Point(489, 67)
        Me.CabeceraTicketExp1.Name = "CabeceraTicketExp1"
        Me.CabeceraTicketExp1.Size = New System.Drawing.Size(28, 20)
        Me.CabeceraTicketExp1.TabIndex = 74
        '
        'CabeceraTicketLin5
        '
        Me.CabeceraTicketLin5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "CabeceraTicketLin5", True))
        Me.CabeceraTicketLin5.Location = New System.Drawing.Point(170, 174)
        Me.CabeceraTicketLin5.Name = "CabeceraTicketLin5"
        Me.CabeceraTicketLin5.Size = New System.Drawing.Size(260, 22)
        Me.CabeceraTicketLin5.TabIndex = 73
        '
        'CabeceraTicketLin4
        '
        Me.CabeceraTicketLin4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "CabeceraTicketLin4", True))
        Me.CabeceraTicketLin4.Location = New System.Drawing.Point(170, 147)
        Me.CabeceraTicketLin4.Name = "CabeceraTicketLin4"
        Me.CabeceraTicketLin4.Size = New System.Drawing.Size(260, 22)
        Me.CabeceraTicketLin4.TabIndex = 72
        '
        'CabeceraTicketLin2
        '
        Me.CabeceraTicketLin2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "CabeceraTicketLin2", True))
        Me.CabeceraTicketLin2.Location = New System.Drawing.Point(170, 93)
        Me.CabeceraTicketLin2.Name = "CabeceraTicketLin2"
        Me.CabeceraTicketLin2.Size = New System.Drawing.Size(260, 22)
        Me.CabeceraTicketLin2.TabIndex = 71
        '
        'CabeceraTicketLin3
        '
        Me.CabeceraTicketLin3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "CabeceraTicketLin3", True))
        Me.CabeceraTicketLin3.Location = New System.Drawing.Point(170, 120)
        Me.CabeceraTicketLin3.Name = "CabeceraTicketLin3"
        Me.CabeceraTicketLin3.Size = New System.Drawing.Size(260, 22)
        Me.CabeceraTicketLin3.TabIndex = 70
        '
        'CabeceraTicketLin1
        '
        Me.CabeceraTicketLin1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "CabeceraTicketLin1", True))
        Me.CabeceraTicketLin1.Location = New System.Drawing.Point(170, 66)
        Me.CabeceraTicketLin1.Name = "CabeceraTicketLin1"
        Me.CabeceraTicketLin1.Size = New System.Drawing.Size(260, 22)
        Me.CabeceraTicketLin1.TabIndex = 69
        '
        'ImprimirRecibo
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ImprimirRecibo.Appearance = Appearance11
        Me.ImprimirRecibo.BackColor = System.Drawing.Color.Transparent
        Me.ImprimirRecibo.BitAsociado = 0
        Me.ImprimirRecibo.BloquearEdicion = False
        Me.ImprimirRecibo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigSource, "ImprimirRecibo", True))
        Me.ImprimirRecibo.Location = New System.Drawing.Point(107, 27)
        Me.ImprimirRecibo.Name = "ImprimirRecibo"
        Me.ImprimirRecibo.Size = New System.Drawing.Size(285, 21)
        Me.ImprimirRecibo.TabIndex = 68
        Me.ImprimirRecibo.Text = "Imprimir recibo en recargas y devoluciones"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(544, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 15)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Centrado"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(462, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 15)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Expandida"
        '
        'Line1Label
        '
        Me.Line1Label.AutoSize = True
        Me.Line1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1Label.Location = New System.Drawing.Point(104, 70)
        Me.Line1Label.Name = "CabeceraTicketLin1Label"
        Me.Line1Label.Size = New System.Drawing.Size(48, 15)
        Me.Line1Label.TabIndex = 36
        Me.Line1Label.Text = "Línea 1"
        '
        'CabeceraTicketLin3Label
        '
        Me.CabeceraTicketLin3Label.AutoSize = True
        Me.CabeceraTicketLin3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CabeceraTicketLin3Label.Location = New System.Drawing.Point(104, 124)
        Me.CabeceraTicketLin3Label.Name = "CabeceraTicketLin3Label"
        Me.CabeceraTicketLin3Label.Size = New System.Drawing.Size(48, 15)
        Me.CabeceraTicketLin3Label.TabIndex = 48
        Me.CabeceraTicketLin3Label.Text = "Línea 3"
        '
        'CabeceraTicketLin4Label
        '
        Me.CabeceraTicketLin4Label.AutoSize = True
        Me.CabeceraTicketLin4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CabeceraTicketLin4Label.Location = New System.Drawing.Point(104, 151)
        Me.CabeceraTicketLin4Label.Name = "CabeceraTicketLin4Label"
        Me.CabeceraTicketLin4Label.Size = New System.Drawing.Size(48, 15)
        Me.CabeceraTicketLin4Label.TabIndex = 54
        Me.CabeceraTicketLin4Label.Text = "Línea 4"
        '
        'CabeceraTicketLin2Label
        '
        Me.CabeceraTicketLin2Label.AutoSize = True
        Me.CabeceraTicketLin2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CabeceraTicketLin2Label.Location = New System.Drawing.Point(104, 97)
        Me.CabeceraTicketLin2Label.Name = "CabeceraTicketLin2Label"
        Me.CabeceraTicketLin2Label.Size = New System.Drawing.Size(48, 15)
        Me.CabeceraTicketLin2Label.TabIndex = 42
        Me.CabeceraTicketLin2Label.Text = "Línea 2"
        '
        'CabeceraTicketLin5Label
        '
        Me.CabeceraTicketLin5Label.AutoSize = True
        Me.CabeceraTicketLin5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CabeceraTicketLin5Label.Location = New System.Drawing.Point(104, 178)
        Me.CabeceraTicketLin5Label.Name = "CabeceraTicketLin5Label"
        Me.CabeceraTicketLin5Label.Size = New System.Drawing.Size(48, 15)
        Me.CabeceraTicketLin5Label.TabIndex = 60
        Me.CabeceraTicketLin5Label.Text = "Línea 5"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Clave)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Minorista)
        Me.GroupBox3.Controls.Add(Me.PluLabel)
        Me.GroupBox3.Controls.Add(Me.TerminalLabel)
        Me.GroupBox3.Controls.Add(Me.PluRecargasBuscar)
        Me.GroupBox3.Controls.Add(Me.Terminal)
        Me.GroupBox3.Controls.Add(Me.PluArticlesButton)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TerminalSearchButton)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Usuario)
        Me.GroupBox3.Controls.Add(Me.PLU_Recargas)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(707, 165)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(51, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 15)
        Me.Label7.TabIndex = 412
        Me.Label7.Text = "Clave"
        '
        'Clave
        '
        Me.Clave.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "Clave", True))
        Me.Clave.Location = New System.Drawing.Point(207, 100)
        Me.Clave.Name = "Clave"
        Me.Clave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Clave.Size = New System.Drawing.Size(185, 22)
        Me.Clave.TabIndex = 411
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 15)
        Me.Label6.TabIndex = 410
        Me.Label6.Text = "Minorista / Comercio"
        '
        'Minorista
        '
        Me.Minorista.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "Minorista", True))
        Me.Minorista.Location = New System.Drawing.Point(207, 44)
        Me.Minorista.Name = "Minorista"
        Me.Minorista.Size = New System.Drawing.Size(113, 22)
        Me.Minorista.TabIndex = 409
        '
        'PluLabel
        '
        Me.PluLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PluLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PluLabel.Cfg01_ControlEnlace = Nothing
        Me.PluLabel.cfg02_TablaLectura = Nothing
        Me.PluLabel.cfg03_ColumnaLectura = Nothing
        Me.PluLabel.cfg04_ColumnaMostrar = Nothing
        Me.PluLabel.Location = New System.Drawing.Point(398, 130)
        Me.PluLabel.Name = "LAsociadoPluRecargas"
        Me.PluLabel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.PluLabel.Size = New System.Drawing.Size(256, 22)
        Me.PluLabel.TabIndex = 408
        Me.PluLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PluLabel.UseMnemonic = False
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(328, 17)
        Me.TerminalLabel.Name = "LAsociadoTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(328, 22)
        Me.TerminalLabel.TabIndex = 89
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLabel.UseMnemonic = False
        '
        'PluRecargasBuscar
        '
        Me.PluRecargasBuscar.CausesValidation = False
        Me.PluRecargasBuscar.Cfg01_ControlEnlace = Nothing
        Me.PluRecargasBuscar.Cfg02_TablaSQL = Nothing
        Me.PluRecargasBuscar.Cfg03_ColumnasSQL = "*"
        Me.PluRecargasBuscar.Cfg04_WhereSQL = ""
        Me.PluRecargasBuscar.Cfg05_OrderBySQL = ""
        Me.PluRecargasBuscar.Cfg06_Enlazado_A_Clave = False
        Me.PluRecargasBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluRecargasBuscar.Location = New System.Drawing.Point(328, 130)
        Me.PluRecargasBuscar.Name = "PluRecargasBuscar"
        Me.PluRecargasBuscar.Size = New System.Drawing.Size(29, 22)
        Me.PluRecargasBuscar.TabIndex = 406
        Me.PluRecargasBuscar.TabStop = False
        Me.PluRecargasBuscar.Text = "..."
        Me.PluRecargasBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PluRecargasBuscar.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(207, 17)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(70, 22)
        Me.Terminal.TabIndex = 2
        Me.Terminal.Value = Nothing
        '
        'PluArticlesButton
        '
        Me.PluArticlesButton.CausesValidation = False
        Me.PluArticlesButton.Cfg01_ControlEnlace = Nothing
        Me.PluArticlesButton.Cfg02_FormMto = Nothing
        Me.PluArticlesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluArticlesButton.Location = New System.Drawing.Point(363, 130)
        Me.PluArticlesButton.Name = "MtoArticulosRecargas"
        Me.PluArticlesButton.Size = New System.Drawing.Size(29, 22)
        Me.PluArticlesButton.TabIndex = 407
        Me.PluArticlesButton.TabStop = False
        Me.PluArticlesButton.Text = ">>"
        Me.PluArticlesButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Terminal"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 15)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "PLU para Recargas"
        '
        'TerminalSearchButton
        '
        Me.TerminalSearchButton.CausesValidation = False
        Me.TerminalSearchButton.Cfg01_ControlEnlace = Nothing
        Me.TerminalSearchButton.Cfg02_TablaSQL = Nothing
        Me.TerminalSearchButton.Cfg03_ColumnasSQL = "*"
        Me.TerminalSearchButton.Cfg04_WhereSQL = ""
        Me.TerminalSearchButton.Cfg05_OrderBySQL = ""
        Me.TerminalSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.TerminalSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButton.Location = New System.Drawing.Point(287, 17)
        Me.TerminalSearchButton.Name = "BuscarTerminal"
        Me.TerminalSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.TerminalSearchButton.TabIndex = 88
        Me.TerminalSearchButton.TabStop = False
        Me.TerminalSearchButton.Text = "..."
        Me.TerminalSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalSearchButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Usuario"
        '
        'Usuario
        '
        Me.Usuario.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "Usuario", True))
        Me.Usuario.Location = New System.Drawing.Point(207, 72)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(113, 22)
        Me.Usuario.TabIndex = 4
        '
        'PLU_Recargas
        '
        Me.PLU_Recargas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigSource, "PLU_Recargas", True))
        Me.PLU_Recargas.Location = New System.Drawing.Point(207, 130)
        Me.PLU_Recargas.Name = "PLU_Recargas"
        Me.PLU_Recargas.Size = New System.Drawing.Size(113, 22)
        Me.PLU_Recargas.TabIndex = 6
        Me.PLU_Recargas.Value = Nothing
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(723, 404)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.OperatorsAddAllButton)
        Me.GroupBox2.Controls.Add(Me.OperatorsGrid)
        Me.GroupBox2.Controls.Add(Me.OperatorsUpButton)
        Me.GroupBox2.Controls.Add(Me.OperatorsDownButton)
        Me.GroupBox2.Controls.Add(Me.OperatorsEndButton)
        Me.GroupBox2.Controls.Add(Me.OperatorsStartButton)
        Me.GroupBox2.Controls.Add(Me.LinesClearAllButton)
        Me.GroupBox2.Controls.Add(Me.LinesClearLineButton)
        Me.GroupBox2.Controls.Add(Me.LinesUpButton)
        Me.GroupBox2.Controls.Add(Me.LinesDownButton)
        Me.GroupBox2.Controls.Add(Me.LinesEndButton)
        Me.GroupBox2.Controls.Add(Me.LinesStartButton)
        Me.GroupBox2.Controls.Add(Me.LinesGrid)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(708, 395)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Operadores de Recargas"
        '
        'OperatorsAddAllButton
        '
        Me.OperatorsAddAllButton.Appearance = Appearance12
        Me.OperatorsAddAllButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorsAddAllButton.ConHover = True
        Me.OperatorsAddAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OperatorsAddAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OperatorsAddAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsAddAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.OperatorsAddAllButton.Image = Nothing
        Me.OperatorsAddAllButton.Location = New System.Drawing.Point(303, 181)
        Me.OperatorsAddAllButton.Name = "BtnOpersPasarTodos"
        Me.OperatorsAddAllButton.PressedAppearance = Appearance12
        Me.OperatorsAddAllButton.Size = New System.Drawing.Size(50, 33)
        Me.OperatorsAddAllButton.TabIndex = 430
        Me.OperatorsAddAllButton.Text = ">>"
        Me.OperatorsAddAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OperatorsAddAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'OperatorsGrid
        '
        Me.OperatorsGrid.ArribaAbajo = False
        Me.OperatorsGrid.AsignarLayoutEdicion = True
        Me.OperatorsGrid.AsignarLayoutLectura = False
        Me.OperatorsGrid.BloquearEdicion = False
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatorsGrid.DisplayLayout.Appearance = Appearance13
        Me.OperatorsGrid.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)
        Me.OperatorsGrid.DisplayLayout.ColScrollRegions.Add(ColScrollRegion2)
        Me.OperatorsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.OperatorsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.OperatorsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OperatorsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.OperatorsGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.OperatorsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatorsGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OperatorsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance22
        Me.OperatorsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.OperatorsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsGrid.Location = New System.Drawing.Point(10, 20)
        Me.OperatorsGrid.Name = "GridOperadores"
        Me.OperatorsGrid.Size = New System.Drawing.Size(287, 365)
        Me.OperatorsGrid.TabIndex = 429
        '
        'OperatorsUpButton
        '
        Me.OperatorsUpButton.Appearance = Appearance23
        Me.OperatorsUpButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorsUpButton.ConHover = True
        Me.OperatorsUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OperatorsUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OperatorsUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.OperatorsUpButton.Image = Nothing
        Me.OperatorsUpButton.Location = New System.Drawing.Point(303, 106)
        Me.OperatorsUpButton.Name = "BtnOpersUp"
        Me.OperatorsUpButton.PressedAppearance = Appearance23
        Me.OperatorsUpButton.Size = New System.Drawing.Size(50, 37)
        Me.OperatorsUpButton.TabIndex = 428
        Me.OperatorsUpButton.Text = Nothing
        Me.OperatorsUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OperatorsUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'OperatorsDownButton
        '
        Me.OperatorsDownButton.Appearance = Appearance24
        Me.OperatorsDownButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorsDownButton.ConHover = True
        Me.OperatorsDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OperatorsDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OperatorsDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.OperatorsDownButton.Image = Nothing
        Me.OperatorsDownButton.Location = New System.Drawing.Point(303, 252)
        Me.OperatorsDownButton.Name = "BtnOpersDown"
        Me.OperatorsDownButton.PressedAppearance = Appearance24
        Me.OperatorsDownButton.Size = New System.Drawing.Size(50, 37)
        Me.OperatorsDownButton.TabIndex = 427
        Me.OperatorsDownButton.Text = Nothing
        Me.OperatorsDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OperatorsDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'OperatorsEndButton
        '
        Me.OperatorsEndButton.Appearance = Appearance25
        Me.OperatorsEndButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorsEndButton.ConHover = True
        Me.OperatorsEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OperatorsEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OperatorsEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.OperatorsEndButton.Image = Nothing
        Me.OperatorsEndButton.Location = New System.Drawing.Point(303, 295)
        Me.OperatorsEndButton.Name = "BtnOpersFin"
        Me.OperatorsEndButton.PressedAppearance = Appearance25
        Me.OperatorsEndButton.Size = New System.Drawing.Size(50, 37)
        Me.OperatorsEndButton.TabIndex = 426
        Me.OperatorsEndButton.Text = Nothing
        Me.OperatorsEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OperatorsEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'OperatorsStartButton
        '
        Me.OperatorsStartButton.Appearance = Appearance26
        Me.OperatorsStartButton.BackColor = System.Drawing.Color.Transparent
        Me.OperatorsStartButton.ConHover = True
        Me.OperatorsStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OperatorsStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.OperatorsStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperatorsStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.OperatorsStartButton.Image = Nothing
        Me.OperatorsStartButton.Location = New System.Drawing.Point(303, 63)
        Me.OperatorsStartButton.Name = "BtnOpersIni"
        Me.OperatorsStartButton.PressedAppearance = Appearance26
        Me.OperatorsStartButton.Size = New System.Drawing.Size(50, 37)
        Me.OperatorsStartButton.TabIndex = 425
        Me.OperatorsStartButton.Text = Nothing
        Me.OperatorsStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OperatorsStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'LinesClearAllButton
        '
        Me.LinesClearAllButton.Appearance = Appearance27
        Me.LinesClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesClearAllButton.ConHover = True
        Me.LinesClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.LinesClearAllButton.Image = Nothing
        Me.LinesClearAllButton.Location = New System.Drawing.Point(652, 200)
        Me.LinesClearAllButton.Name = "BtnLineasBorrarTodo"
        Me.LinesClearAllButton.PressedAppearance = Appearance27
        Me.LinesClearAllButton.Size = New System.Drawing.Size(50, 33)
        Me.LinesClearAllButton.TabIndex = 424
        Me.LinesClearAllButton.Text = "Todo"
        Me.LinesClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'LinesClearLineButton
        '
        Me.LinesClearLineButton.Appearance = Appearance28
        Me.LinesClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesClearLineButton.ConHover = True
        Me.LinesClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Sin_Icono
        Me.LinesClearLineButton.Image = Nothing
        Me.LinesClearLineButton.Location = New System.Drawing.Point(652, 161)
        Me.LinesClearLineButton.Name = "BtnLineasBorrarLinea"
        Me.LinesClearLineButton.PressedAppearance = Appearance28
        Me.LinesClearLineButton.Size = New System.Drawing.Size(50, 33)
        Me.LinesClearLineButton.TabIndex = 423
        Me.LinesClearLineButton.Text = "Linea"
        Me.LinesClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'LinesUpButton
        '
        Me.LinesUpButton.Appearance = Appearance29
        Me.LinesUpButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesUpButton.ConHover = True
        Me.LinesUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.LinesUpButton.Image = Nothing
        Me.LinesUpButton.Location = New System.Drawing.Point(652, 106)
        Me.LinesUpButton.Name = "BtnLineasUp"
        Me.LinesUpButton.PressedAppearance = Appearance29
        Me.LinesUpButton.Size = New System.Drawing.Size(50, 37)
        Me.LinesUpButton.TabIndex = 421
        Me.LinesUpButton.Text = Nothing
        Me.LinesUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'LinesDownButton
        '
        Me.LinesDownButton.Appearance = Appearance30
        Me.LinesDownButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesDownButton.ConHover = True
        Me.LinesDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.LinesDownButton.Image = Nothing
        Me.LinesDownButton.Location = New System.Drawing.Point(652, 252)
        Me.LinesDownButton.Name = "BtnLineasDown"
        Me.LinesDownButton.PressedAppearance = Appearance30
        Me.LinesDownButton.Size = New System.Drawing.Size(50, 37)
        Me.LinesDownButton.TabIndex = 420
        Me.LinesDownButton.Text = Nothing
        Me.LinesDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'LinesEndButton
        '
        Me.LinesEndButton.Appearance = Appearance31
        Me.LinesEndButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesEndButton.ConHover = True
        Me.LinesEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.LinesEndButton.Image = Nothing
        Me.LinesEndButton.Location = New System.Drawing.Point(652, 295)
        Me.LinesEndButton.Name = "BtnLineasFin"
        Me.LinesEndButton.PressedAppearance = Appearance31
        Me.LinesEndButton.Size = New System.Drawing.Size(50, 37)
        Me.LinesEndButton.TabIndex = 419
        Me.LinesEndButton.Text = Nothing
        Me.LinesEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesEndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ultimo
        '
        'LinesStartButton
        '
        Me.LinesStartButton.Appearance = Appearance32
        Me.LinesStartButton.BackColor = System.Drawing.Color.Transparent
        Me.LinesStartButton.ConHover = True
        Me.LinesStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LinesStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.LinesStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.LinesStartButton.Image = Nothing
        Me.LinesStartButton.Location = New System.Drawing.Point(652, 63)
        Me.LinesStartButton.Name = "BtnLineasIni"
        Me.LinesStartButton.PressedAppearance = Appearance32
        Me.LinesStartButton.Size = New System.Drawing.Size(50, 37)
        Me.LinesStartButton.TabIndex = 418
        Me.LinesStartButton.Text = Nothing
        Me.LinesStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinesStartButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Primero
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.OperatorLinesSource
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance33
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.ColScrollRegions.Add(ColScrollRegion3)
        Me.LinesGrid.DisplayLayout.ColScrollRegions.Add(ColScrollRegion4)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance34.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance39
        Appearance40.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance42
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.LinesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(359, 20)
        Me.LinesGrid.Name = "GridLineas_Operadores"
        Me.LinesGrid.Size = New System.Drawing.Size(287, 365)
        Me.LinesGrid.TabIndex = 91
        '
        'OperatorLinesSource
        '
        Me.OperatorLinesSource.DataMember = "FK_Config_RecargasMovil_Operadores_Config_RecargasMovil"
        Me.OperatorLinesSource.DataSource = Me.ConfigSource
        '
        'MainTabs
        '
        Appearance43.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance43
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance44.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance44.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance44.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance44.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance45.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance45.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance45.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance45.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance45
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(6, 44)
        Me.MainTabs.Name = "UltraTabControl1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(727, 430)
        Me.MainTabs.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Operadores"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(723, 404)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintTicketButton, Me.QueryBalanceButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 483)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(739, 25)
        Me.MainToolStrip.TabIndex = 68
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'PrintTicketButton
        '
        Me.PrintTicketButton.Image = Global.FormsBasicos.My.Resources.Resources.yql
        Me.PrintTicketButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintTicketButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintTicketButton.Name = "BtnImprimirTicket"
        Me.PrintTicketButton.Size = New System.Drawing.Size(145, 22)
        Me.PrintTicketButton.Text = "Imprimir Prueba Ticket"
        '
        'QueryBalanceButton
        '
        Me.QueryBalanceButton.Image = Global.FormsBasicos.My.Resources.Resources.yqt
        Me.QueryBalanceButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.QueryBalanceButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.QueryBalanceButton.Name = "BtnConsultaSaldo"
        Me.QueryBalanceButton.Size = New System.Drawing.Size(106, 22)
        Me.QueryBalanceButton.Text = "Consulta Saldo"
        '
        'FormConfigRecargasMovil
        '
        Me.ClientSize = New System.Drawing.Size(739, 508)
        Me.Name = "FormConfigRecargasMovil"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConfigSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigRecargasMovil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraTicketLin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraTicketLin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraTicketLin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraTicketLin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraTicketLin1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Clave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minorista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLU_Recargas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.OperatorsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperatorLinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents OperatorLinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsConfigRecargasMovil As CapaDatos.DsConfigRecargasMovil
    Friend WithEvents PLU_Recargas As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Usuario As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PluLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PluRecargasBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PluArticlesButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents LinesUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LinesClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LinesClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OperatorsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents OperatorsUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OperatorsDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OperatorsEndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OperatorsStartButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OperatorsAddAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PrintTicketButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Line1Label As System.Windows.Forms.Label
    Friend WithEvents CabeceraTicketLin3Label As System.Windows.Forms.Label
    Friend WithEvents CabeceraTicketLin4Label As System.Windows.Forms.Label
    Friend WithEvents CabeceraTicketLin2Label As System.Windows.Forms.Label
    Friend WithEvents CabeceraTicketLin5Label As System.Windows.Forms.Label
    Friend WithEvents ImprimirRecibo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketLin1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CabeceraTicketExp1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketLin5 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CabeceraTicketLin4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CabeceraTicketLin2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CabeceraTicketLin3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CabeceraTicketExp2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketExp3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketExp4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketExp5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketCen5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketCen4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketCen3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketCen2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CabeceraTicketCen1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents QueryBalanceButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Minorista As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Clave As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
