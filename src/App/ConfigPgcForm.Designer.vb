<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigPgcForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents TerminalAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ConceptsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PaymentMethodsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigPgcBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigPgcDataSet As CapaDatos.DsConfigPGC
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CashConceptsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CashConceptsSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridFP As CapaUtil.TellaNoGrid
    Friend WithEvents PaymentFormsSource As System.Windows.Forms.BindingSource
    Friend WithEvents Proyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cod_Departamento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_DepartamentoLabel As System.Windows.Forms.Label
    Friend WithEvents ProyectoLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContaplusNoteLabel As System.Windows.Forms.Label
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CodigoEmpresa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoSeccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As Label
    Friend WithEvents CodigoDepartamento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As Label
    Friend WithEvents CodigoProyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label3 As Label
    Friend WithEvents IdDelegacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As Label
    Friend WithEvents CodigoCanal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label7 As Label
    Friend WithEvents FechaCobro_ComoFechaFra As CapaUtil.TellaNoEditorCheck

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Comision_Bancaria")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Comision")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Concepto")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Debe")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Haber")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FechaCobro_ComoFechaFra = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContaplusNoteLabel = New System.Windows.Forms.Label()
        Me.ProyectoLabel = New System.Windows.Forms.Label()
        Me.PaymentMethodsGroup = New System.Windows.Forms.GroupBox()
        Me.GridFP = New CapaUtil.TellaNoGrid()
        Me.PaymentFormsSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Proyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Cod_DepartamentoLabel = New System.Windows.Forms.Label()
        Me.Cod_Departamento = New CapaUtil.TellaNoEditorTexto()
        Me.ConceptsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CashConceptsGrid = New CapaUtil.TellaNoGrid()
        Me.CashConceptsSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CodigoEmpresa = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoSeccion = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CodigoDepartamento = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CodigoProyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.IdDelegacion = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodigoCanal = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.TerminalAssociatedLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ConfigPgcBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigPgcDataSet = New CapaDatos.DsConfigPGC()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.PaymentMethodsGroup.SuspendLayout()
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentFormsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_Departamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConceptsTabPage.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.CashConceptsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashConceptsSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.ConfigPgcBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigPgcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 694)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.FechaCobro_ComoFechaFra)
        Me.UltraTabPageControl3.Controls.Add(Me.Label1)
        Me.UltraTabPageControl3.Controls.Add(Me.ContaplusNoteLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.ProyectoLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.PaymentMethodsGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.Proyecto)
        Me.UltraTabPageControl3.Controls.Add(Me.Cod_DepartamentoLabel)
        Me.UltraTabPageControl3.Controls.Add(Me.Cod_Departamento)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(963, 514)
        '
        'FechaCobro_ComoFechaFra
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.FechaCobro_ComoFechaFra.Appearance = Appearance13
        Me.FechaCobro_ComoFechaFra.BackColor = System.Drawing.Color.Transparent
        Me.FechaCobro_ComoFechaFra.BitAsociado = 0
        Me.FechaCobro_ComoFechaFra.BloquearEdicion = False
        Me.FechaCobro_ComoFechaFra.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FechaCobro_ComoFechaFra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigPgcBindingSource, "FechaCobro_ComoFechaFra", True))
        Me.FechaCobro_ComoFechaFra.Location = New System.Drawing.Point(544, 35)
        Me.FechaCobro_ComoFechaFra.Name = "FechaCobro_ComoFechaFra"
        Me.FechaCobro_ComoFechaFra.Size = New System.Drawing.Size(363, 20)
        Me.FechaCobro_ComoFechaFra.TabIndex = 464
        Me.FechaCobro_ComoFechaFra.Text = "Cobros del día anterior, ponerlos con fecha documento."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(313, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 463
        Me.Label1.Text = "(Contaplus / Sage50)"
        '
        'ContaplusNoteLabel
        '
        Me.ContaplusNoteLabel.AutoSize = True
        Me.ContaplusNoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.ContaplusNoteLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContaplusNoteLabel.Location = New System.Drawing.Point(90, 60)
        Me.ContaplusNoteLabel.Name = "Label92"
        Me.ContaplusNoteLabel.Size = New System.Drawing.Size(109, 14)
        Me.ContaplusNoteLabel.TabIndex = 462
        Me.ContaplusNoteLabel.Text = "(Contaplus / Sage50)"
        '
        'ProyectoLabel
        '
        Me.ProyectoLabel.AutoSize = True
        Me.ProyectoLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProyectoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ProyectoLabel.Location = New System.Drawing.Point(313, 38)
        Me.ProyectoLabel.Name = "ProyectoLabel"
        Me.ProyectoLabel.Size = New System.Drawing.Size(58, 15)
        Me.ProyectoLabel.TabIndex = 91
        Me.ProyectoLabel.Text = "Proyecto"
        '
        'PaymentMethodsGroup
        '
        Me.PaymentMethodsGroup.BackColor = System.Drawing.Color.White
        Me.PaymentMethodsGroup.Controls.Add(Me.GridFP)
        Me.PaymentMethodsGroup.Location = New System.Drawing.Point(34, 108)
        Me.PaymentMethodsGroup.Name = "GroupBox8"
        Me.PaymentMethodsGroup.Size = New System.Drawing.Size(894, 366)
        Me.PaymentMethodsGroup.TabIndex = 0
        Me.PaymentMethodsGroup.TabStop = False
        '
        'GridFP
        '
        Me.GridFP.ArribaAbajo = False
        Me.GridFP.AsignarLayoutEdicion = True
        Me.GridFP.AsignarLayoutLectura = False
        Me.GridFP.BloquearEdicion = False
        Me.GridFP.DataSource = Me.PaymentFormsSource
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn22, UltraGridColumn4, UltraGridColumn5})
        Me.GridFP.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridFP.DisplayLayout.MaxColScrollRegions = 1
        Me.GridFP.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.GridFP.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.FixedRowAppearance = Appearance11
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridFP.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridFP.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance2
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance8
        Me.GridFP.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridFP.Location = New System.Drawing.Point(34, 50)
        Me.GridFP.Name = "GridFP"
        Me.GridFP.Size = New System.Drawing.Size(823, 289)
        Me.GridFP.TabIndex = 0
        '
        'PaymentFormsSource
        '
        Me.PaymentFormsSource.DataMember = "FK_Config_PGC_FormasPago_Config_PGC"
        Me.PaymentFormsSource.DataSource = Me.ConfigPgcBindingSource
        '
        'Proyecto
        '
        Me.Proyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "Proyecto", True))
        Me.Proyecto.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Proyecto.Location = New System.Drawing.Point(378, 35)
        Me.Proyecto.Name = "Proyecto"
        Me.Proyecto.Size = New System.Drawing.Size(100, 22)
        Me.Proyecto.TabIndex = 92
        '
        'Cod_DepartamentoLabel
        '
        Me.Cod_DepartamentoLabel.AutoSize = True
        Me.Cod_DepartamentoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Cod_DepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Cod_DepartamentoLabel.Location = New System.Drawing.Point(90, 38)
        Me.Cod_DepartamentoLabel.Name = "Cod_DepartamentoLabel"
        Me.Cod_DepartamentoLabel.Size = New System.Drawing.Size(88, 15)
        Me.Cod_DepartamentoLabel.TabIndex = 90
        Me.Cod_DepartamentoLabel.Text = "Departamento"
        '
        'Cod_Departamento
        '
        Me.Cod_Departamento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "Cod_Departamento", True))
        Me.Cod_Departamento.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Cod_Departamento.Location = New System.Drawing.Point(201, 35)
        Me.Cod_Departamento.Name = "Cod_Departamento"
        Me.Cod_Departamento.Size = New System.Drawing.Size(56, 22)
        Me.Cod_Departamento.TabIndex = 91
        '
        'ConceptsTabPage
        '
        Me.ConceptsTabPage.Controls.Add(Me.GroupBox9)
        Me.ConceptsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ConceptsTabPage.Name = "UltraTabPageControl4"
        Me.ConceptsTabPage.Size = New System.Drawing.Size(963, 514)
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.CashConceptsGrid)
        Me.GroupBox9.Location = New System.Drawing.Point(30, 76)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(903, 361)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'CashConceptsGrid
        '
        Me.CashConceptsGrid.ArribaAbajo = False
        Me.CashConceptsGrid.AsignarLayoutEdicion = True
        Me.CashConceptsGrid.AsignarLayoutLectura = False
        Me.CashConceptsGrid.BloquearEdicion = False
        Me.CashConceptsGrid.DataSource = Me.CashConceptsSource
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashConceptsGrid.DisplayLayout.Appearance = Appearance9
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.CashConceptsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.CashConceptsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CashConceptsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.CashConceptsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CashConceptsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance17
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CashConceptsGrid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CashConceptsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance18
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashConceptsGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CashConceptsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance23
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance25
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.CashConceptsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.CashConceptsGrid.Location = New System.Drawing.Point(39, 29)
        Me.CashConceptsGrid.Name = "GridCaja"
        Me.CashConceptsGrid.Size = New System.Drawing.Size(822, 311)
        Me.CashConceptsGrid.TabIndex = 0
        '
        'CashConceptsSource
        '
        Me.CashConceptsSource.DataMember = "FK_Config_PGC_ConceptosCaja_Config_PGC"
        Me.CashConceptsSource.DataSource = Me.ConfigPgcBindingSource
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(963, 514)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CodigoEmpresa)
        Me.GroupBox1.Controls.Add(Me.CodigoSeccion)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CodigoDepartamento)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CodigoProyecto)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.IdDelegacion)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CodigoCanal)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(34, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(894, 366)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos Adicionales para Sage200"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(221, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 20)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Empresa"
        '
        'CodigoEmpresa
        '
        Me.CodigoEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "CodigoEmpresa", True))
        Me.CodigoEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoEmpresa.Location = New System.Drawing.Point(375, 89)
        Me.CodigoEmpresa.Name = "CodigoEmpresa"
        Me.CodigoEmpresa.Size = New System.Drawing.Size(66, 21)
        Me.CodigoEmpresa.TabIndex = 102
        Me.CodigoEmpresa.Value = 0
        '
        'CodigoSeccion
        '
        Me.CodigoSeccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "CodigoSeccion", True))
        Me.CodigoSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoSeccion.Location = New System.Drawing.Point(375, 229)
        Me.CodigoSeccion.Name = "CodigoSeccion"
        Me.CodigoSeccion.Size = New System.Drawing.Size(248, 21)
        Me.CodigoSeccion.TabIndex = 101
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(221, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "Código Sección"
        '
        'CodigoDepartamento
        '
        Me.CodigoDepartamento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "CodigoDepartamento", True))
        Me.CodigoDepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoDepartamento.Location = New System.Drawing.Point(375, 201)
        Me.CodigoDepartamento.Name = "CodigoDepartamento"
        Me.CodigoDepartamento.Size = New System.Drawing.Size(248, 21)
        Me.CodigoDepartamento.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(221, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 20)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "Código Departamento"
        '
        'CodigoProyecto
        '
        Me.CodigoProyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "CodigoProyecto", True))
        Me.CodigoProyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoProyecto.Location = New System.Drawing.Point(375, 173)
        Me.CodigoProyecto.Name = "CodigoProyecto"
        Me.CodigoProyecto.Size = New System.Drawing.Size(248, 21)
        Me.CodigoProyecto.TabIndex = 97
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(221, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 20)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Código Proyecto"
        '
        'IdDelegacion
        '
        Me.IdDelegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "IdDelegacion", True))
        Me.IdDelegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdDelegacion.Location = New System.Drawing.Point(375, 145)
        Me.IdDelegacion.Name = "IdDelegacion"
        Me.IdDelegacion.Size = New System.Drawing.Size(248, 21)
        Me.IdDelegacion.TabIndex = 95
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(221, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 20)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Id Delegación"
        '
        'CodigoCanal
        '
        Me.CodigoCanal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "CodigoCanal", True))
        Me.CodigoCanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCanal.Location = New System.Drawing.Point(375, 117)
        Me.CodigoCanal.Name = "CodigoCanal"
        Me.CodigoCanal.Size = New System.Drawing.Size(248, 21)
        Me.CodigoCanal.TabIndex = 93
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(221, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 20)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "Código Canal"
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(18, 17)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Controls.Add(Me.TerminalAssociatedLabel)
        Me.Panel1.Controls.Add(Me.BuscarTerminal)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Location = New System.Drawing.Point(10, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(965, 61)
        Me.Panel1.TabIndex = 90
        '
        'Terminal
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Appearance22.FontData.BoldAsString = "False"
        Appearance22.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance22
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigPgcBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(109, 14)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(84, 21)
        Me.Terminal.TabIndex = 90
        Me.Terminal.Value = Nothing
        '
        'TerminalAssociatedLabel
        '
        Me.TerminalAssociatedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalAssociatedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalAssociatedLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalAssociatedLabel.cfg02_TablaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalAssociatedLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalAssociatedLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalAssociatedLabel.Location = New System.Drawing.Point(240, 15)
        Me.TerminalAssociatedLabel.Name = "LAsociadoTerminal"
        Me.TerminalAssociatedLabel.Size = New System.Drawing.Size(323, 20)
        Me.TerminalAssociatedLabel.TabIndex = 89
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(199, 15)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 88
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'TabControl
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance24
        Me.TabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance19
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance3
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.TabControl.Controls.Add(Me.ConceptsTabPage)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(8, 114)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(967, 540)
        Me.TabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Formas de Pago"
        UltraTab2.TabPage = Me.ConceptsTabPage
        UltraTab2.Text = "Conceptos de Caja"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Config. Adicional Sage200"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(963, 514)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 669)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.MainToolStrip.TabIndex = 91
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'ConfigPgcBindingSource
        '
        Me.ConfigPgcBindingSource.DataMember = "Config_PGC"
        Me.ConfigPgcBindingSource.DataSource = Me.ConfigPgcDataSet
        '
        'ConfigPgcDataSet
        '
        Me.ConfigPgcDataSet.DataSetName = "DsConfigPGC"
        Me.ConfigPgcDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConfigPgcForm
        '
        Me.ClientSize = New System.Drawing.Size(984, 694)
        Me.Name = "FormConfigPGC"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        Me.PaymentMethodsGroup.ResumeLayout(False)
        CType(Me.GridFP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentFormsSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_Departamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConceptsTabPage.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.CashConceptsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashConceptsSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.ConfigPgcBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigPgcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
