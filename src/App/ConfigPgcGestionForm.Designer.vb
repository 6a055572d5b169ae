<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigPgcGestionForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recargo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Ventas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Recargo_Ventas")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC_Ventas_Iva_Con_Recargo")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AplicarCtaPorArticulo = New CapaUtil.TellaNoEditorCheck()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigPGCGestion()
        Me.ProyectoLabel = New System.Windows.Forms.Label()
        Me.Proyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Cod_DepartamentoLabel = New System.Windows.Forms.Label()
        Me.Cod_Departamento = New CapaUtil.TellaNoEditorTexto()
        Me.Serie_ContaplusLabel = New System.Windows.Forms.Label()
        Me.Serie_Contaplus = New CapaUtil.TellaNoEditorTexto()
        Me.VatGrid = New CapaUtil.TellaNoGrid()
        Me.VatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssociatedSerieLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.SerieSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Cta_Retencion_ComercialLabel = New System.Windows.Forms.Label()
        Me.Cta_Retencion_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.Cta_Retencion_FiscalLabel = New System.Windows.Forms.Label()
        Me.Cta_Retencion_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.Cta_VentasLabel = New System.Windows.Forms.Label()
        Me.Cta_Ventas = New CapaUtil.TellaNoEditorTexto()
        Me.SerieLabel = New System.Windows.Forms.Label()
        Me.Serie = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CodigoEmpresa = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoSeccion = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CodigoDepartamento = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CodigoProyecto = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IdDelegacion = New CapaUtil.TellaNoEditorTexto()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CodigoCanal = New CapaUtil.TellaNoEditorTexto()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_Departamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie_Contaplus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Retencion_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Retencion_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Ventas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(845, 635)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(817, 478)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.AplicarCtaPorArticulo)
        Me.GroupBox1.Controls.Add(Me.ProyectoLabel)
        Me.GroupBox1.Controls.Add(Me.Proyecto)
        Me.GroupBox1.Controls.Add(Me.Cod_DepartamentoLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_Departamento)
        Me.GroupBox1.Controls.Add(Me.Serie_ContaplusLabel)
        Me.GroupBox1.Controls.Add(Me.Serie_Contaplus)
        Me.GroupBox1.Controls.Add(Me.VatGrid)
        Me.GroupBox1.Controls.Add(Me.AssociatedSerieLabel)
        Me.GroupBox1.Controls.Add(Me.SerieSearchButton)
        Me.GroupBox1.Controls.Add(Me.Cta_Retencion_ComercialLabel)
        Me.GroupBox1.Controls.Add(Me.Cta_Retencion_Comercial)
        Me.GroupBox1.Controls.Add(Me.Cta_Retencion_FiscalLabel)
        Me.GroupBox1.Controls.Add(Me.Cta_Retencion_Fiscal)
        Me.GroupBox1.Controls.Add(Me.Cta_VentasLabel)
        Me.GroupBox1.Controls.Add(Me.Cta_Ventas)
        Me.GroupBox1.Controls.Add(Me.SerieLabel)
        Me.GroupBox1.Controls.Add(Me.Serie)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(773, 455)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(471, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 14)
        Me.Label2.TabIndex = 469
        Me.Label2.Text = "(Sage50)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(457, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 468
        Me.Label1.Text = "(Contaplus / Sage50)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(457, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 14)
        Me.Label3.TabIndex = 467
        Me.Label3.Text = "(Contaplus / Sage50)"
        '
        'AplicarCtaPorArticulo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.AplicarCtaPorArticulo.Appearance = Appearance1
        Me.AplicarCtaPorArticulo.BackColor = System.Drawing.Color.Transparent
        Me.AplicarCtaPorArticulo.BitAsociado = 0
        Me.AplicarCtaPorArticulo.BloquearEdicion = False
        Me.AplicarCtaPorArticulo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AplicarCtaPorArticulo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "AplicarCtaPorArticulo", True))
        Me.AplicarCtaPorArticulo.Location = New System.Drawing.Point(30, 169)
        Me.AplicarCtaPorArticulo.Name = "AplicarCtaPorArticulo"
        Me.AplicarCtaPorArticulo.Size = New System.Drawing.Size(299, 20)
        Me.AplicarCtaPorArticulo.TabIndex = 95
        Me.AplicarCtaPorArticulo.Text = "Aplicar Cuenta de Ventas por Artículo"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_PGC_Gestion"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigPGCGestion"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProyectoLabel
        '
        Me.ProyectoLabel.AutoSize = True
        Me.ProyectoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ProyectoLabel.Location = New System.Drawing.Point(363, 111)
        Me.ProyectoLabel.Name = "ProyectoLabel"
        Me.ProyectoLabel.Size = New System.Drawing.Size(58, 15)
        Me.ProyectoLabel.TabIndex = 93
        Me.ProyectoLabel.Text = "Proyecto"
        '
        'Proyecto
        '
        Me.Proyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Proyecto", True))
        Me.Proyecto.Location = New System.Drawing.Point(591, 109)
        Me.Proyecto.Name = "Proyecto"
        Me.Proyecto.Size = New System.Drawing.Size(92, 22)
        Me.Proyecto.TabIndex = 94
        '
        'Cod_DepartamentoLabel
        '
        Me.Cod_DepartamentoLabel.AutoSize = True
        Me.Cod_DepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Cod_DepartamentoLabel.Location = New System.Drawing.Point(363, 84)
        Me.Cod_DepartamentoLabel.Name = "Cod_DepartamentoLabel"
        Me.Cod_DepartamentoLabel.Size = New System.Drawing.Size(88, 15)
        Me.Cod_DepartamentoLabel.TabIndex = 92
        Me.Cod_DepartamentoLabel.Text = "Departamento"
        '
        'Cod_Departamento
        '
        Me.Cod_Departamento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cod_Departamento", True))
        Me.Cod_Departamento.Location = New System.Drawing.Point(621, 82)
        Me.Cod_Departamento.Name = "Cod_Departamento"
        Me.Cod_Departamento.Size = New System.Drawing.Size(62, 22)
        Me.Cod_Departamento.TabIndex = 93
        '
        'Serie_ContaplusLabel
        '
        Me.Serie_ContaplusLabel.AutoSize = True
        Me.Serie_ContaplusLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Serie_ContaplusLabel.Location = New System.Drawing.Point(363, 138)
        Me.Serie_ContaplusLabel.Name = "Serie_ContaplusLabel"
        Me.Serie_ContaplusLabel.Size = New System.Drawing.Size(102, 15)
        Me.Serie_ContaplusLabel.TabIndex = 91
        Me.Serie_ContaplusLabel.Text = "Número de Serie"
        '
        'Serie_Contaplus
        '
        Me.Serie_Contaplus.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Serie_Contaplus", True))
        Me.Serie_Contaplus.Location = New System.Drawing.Point(643, 136)
        Me.Serie_Contaplus.Name = "Serie_Contaplus"
        Me.Serie_Contaplus.Size = New System.Drawing.Size(40, 22)
        Me.Serie_Contaplus.TabIndex = 92
        '
        'VatGrid
        '
        Me.VatGrid.ArribaAbajo = False
        Me.VatGrid.AsignarLayoutEdicion = True
        Me.VatGrid.AsignarLayoutLectura = False
        Me.VatGrid.BloquearEdicion = False
        Me.VatGrid.DataSource = Me.VatBindingSource
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VatGrid.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.VatGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.VatGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.VatGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.VatGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.VatGrid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance5.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.VatGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.VatGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VatGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VatGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.VatGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.VatGrid.Location = New System.Drawing.Point(17, 204)
        Me.VatGrid.Name = "Grid_Ivas"
        Me.VatGrid.Size = New System.Drawing.Size(736, 231)
        Me.VatGrid.TabIndex = 91
        '
        'VatBindingSource
        '
        Me.VatBindingSource.DataMember = "FK_Config_PGC_Ivas_Gestion_Config_PGC_Gestion"
        Me.VatBindingSource.DataSource = Me.ConfigBindingSource
        '
        'AssociatedSerieLabel
        '
        Me.AssociatedSerieLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AssociatedSerieLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AssociatedSerieLabel.Cfg01_ControlEnlace = Nothing
        Me.AssociatedSerieLabel.cfg02_TablaLectura = Nothing
        Me.AssociatedSerieLabel.cfg03_ColumnaLectura = Nothing
        Me.AssociatedSerieLabel.cfg04_ColumnaMostrar = Nothing
        Me.AssociatedSerieLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssociatedSerieLabel.Location = New System.Drawing.Point(340, 39)
        Me.AssociatedSerieLabel.Name = "LAsociadoSerie"
        Me.AssociatedSerieLabel.Size = New System.Drawing.Size(413, 20)
        Me.AssociatedSerieLabel.TabIndex = 91
        Me.AssociatedSerieLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AssociatedSerieLabel.UseMnemonic = False
        '
        'SerieSearchButton
        '
        Me.SerieSearchButton.CausesValidation = False
        Me.SerieSearchButton.Cfg01_ControlEnlace = Nothing
        Me.SerieSearchButton.Cfg02_TablaSQL = Nothing
        Me.SerieSearchButton.Cfg03_ColumnasSQL = "*"
        Me.SerieSearchButton.Cfg04_WhereSQL = ""
        Me.SerieSearchButton.Cfg05_OrderBySQL = ""
        Me.SerieSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SerieSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieSearchButton.Location = New System.Drawing.Point(299, 39)
        Me.SerieSearchButton.Name = "BuscarSerie"
        Me.SerieSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.SerieSearchButton.TabIndex = 90
        Me.SerieSearchButton.TabStop = False
        Me.SerieSearchButton.Text = "..."
        Me.SerieSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SerieSearchButton.UseVisualStyleBackColor = True
        '
        'Cta_Retencion_ComercialLabel
        '
        Me.Cta_Retencion_ComercialLabel.AutoSize = True
        Me.Cta_Retencion_ComercialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Retencion_ComercialLabel.Location = New System.Drawing.Point(27, 138)
        Me.Cta_Retencion_ComercialLabel.Name = "Cta_Retencion_ComercialLabel"
        Me.Cta_Retencion_ComercialLabel.Size = New System.Drawing.Size(150, 15)
        Me.Cta_Retencion_ComercialLabel.TabIndex = 6
        Me.Cta_Retencion_ComercialLabel.Text = "Cta. Retención Comercial"
        '
        'Cta_Retencion_Comercial
        '
        Me.Cta_Retencion_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cta_Retencion_Comercial", True))
        Me.Cta_Retencion_Comercial.Location = New System.Drawing.Point(205, 136)
        Me.Cta_Retencion_Comercial.Name = "Cta_Retencion_Comercial"
        Me.Cta_Retencion_Comercial.Size = New System.Drawing.Size(124, 22)
        Me.Cta_Retencion_Comercial.TabIndex = 7
        '
        'Cta_Retencion_FiscalLabel
        '
        Me.Cta_Retencion_FiscalLabel.AutoSize = True
        Me.Cta_Retencion_FiscalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Retencion_FiscalLabel.Location = New System.Drawing.Point(27, 111)
        Me.Cta_Retencion_FiscalLabel.Name = "Cta_Retencion_FiscalLabel"
        Me.Cta_Retencion_FiscalLabel.Size = New System.Drawing.Size(125, 15)
        Me.Cta_Retencion_FiscalLabel.TabIndex = 4
        Me.Cta_Retencion_FiscalLabel.Text = "Cta. Retención Fiscal"
        '
        'Cta_Retencion_Fiscal
        '
        Me.Cta_Retencion_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cta_Retencion_Fiscal", True))
        Me.Cta_Retencion_Fiscal.Location = New System.Drawing.Point(205, 109)
        Me.Cta_Retencion_Fiscal.Name = "Cta_Retencion_Fiscal"
        Me.Cta_Retencion_Fiscal.Size = New System.Drawing.Size(124, 22)
        Me.Cta_Retencion_Fiscal.TabIndex = 5
        '
        'Cta_VentasLabel
        '
        Me.Cta_VentasLabel.AutoSize = True
        Me.Cta_VentasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_VentasLabel.Location = New System.Drawing.Point(27, 84)
        Me.Cta_VentasLabel.Name = "Cta_VentasLabel"
        Me.Cta_VentasLabel.Size = New System.Drawing.Size(106, 15)
        Me.Cta_VentasLabel.TabIndex = 2
        Me.Cta_VentasLabel.Text = "Cuenta de Ventas"
        '
        'Cta_Ventas
        '
        Me.Cta_Ventas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Cta_Ventas", True))
        Me.Cta_Ventas.Location = New System.Drawing.Point(205, 82)
        Me.Cta_Ventas.Name = "Cta_Ventas"
        Me.Cta_Ventas.Size = New System.Drawing.Size(124, 22)
        Me.Cta_Ventas.TabIndex = 3
        '
        'SerieLabel
        '
        Me.SerieLabel.AutoSize = True
        Me.SerieLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerieLabel.Location = New System.Drawing.Point(27, 40)
        Me.SerieLabel.Name = "SerieLabel"
        Me.SerieLabel.Size = New System.Drawing.Size(37, 15)
        Me.SerieLabel.TabIndex = 0
        Me.SerieLabel.Text = "Serie"
        '
        'Serie
        '
        Me.Serie.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Serie", True))
        Me.Serie.Location = New System.Drawing.Point(205, 38)
        Me.Serie.Name = "Serie"
        Me.Serie.Size = New System.Drawing.Size(88, 22)
        Me.Serie.TabIndex = 1
        '
        'MainTabControl
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance12
        Me.MainTabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance13.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance13.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.Appearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance14.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance14.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance14.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance14.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabControl.ClientAreaAppearance = Appearance14
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 56)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(821, 504)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Config. Adicional Sage200"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(817, 478)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 610)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(845, 25)
        Me.BottomToolStrip.TabIndex = 93
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(817, 478)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CodigoEmpresa)
        Me.GroupBox2.Controls.Add(Me.CodigoSeccion)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CodigoDepartamento)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CodigoProyecto)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.IdDelegacion)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CodigoCanal)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(61, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(669, 366)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Adicionales para Sage200"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(126, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 20)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "Empresa"
        '
        'CodigoEmpresa
        '
        Me.CodigoEmpresa.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoEmpresa", True))
        Me.CodigoEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoEmpresa.Location = New System.Drawing.Point(280, 98)
        Me.CodigoEmpresa.Name = "CodigoEmpresa"
        Me.CodigoEmpresa.Size = New System.Drawing.Size(66, 21)
        Me.CodigoEmpresa.TabIndex = 102
        Me.CodigoEmpresa.Value = 0
        '
        'CodigoSeccion
        '
        Me.CodigoSeccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoSeccion", True))
        Me.CodigoSeccion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoSeccion.Location = New System.Drawing.Point(280, 238)
        Me.CodigoSeccion.Name = "CodigoSeccion"
        Me.CodigoSeccion.Size = New System.Drawing.Size(248, 21)
        Me.CodigoSeccion.TabIndex = 101
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(126, 241)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "Código Sección"
        '
        'CodigoDepartamento
        '
        Me.CodigoDepartamento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoDepartamento", True))
        Me.CodigoDepartamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoDepartamento.Location = New System.Drawing.Point(280, 210)
        Me.CodigoDepartamento.Name = "CodigoDepartamento"
        Me.CodigoDepartamento.Size = New System.Drawing.Size(248, 21)
        Me.CodigoDepartamento.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(126, 213)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 20)
        Me.Label4.TabIndex = 98
        Me.Label4.Text = "Código Departamento"
        '
        'CodigoProyecto
        '
        Me.CodigoProyecto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoProyecto", True))
        Me.CodigoProyecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoProyecto.Location = New System.Drawing.Point(280, 182)
        Me.CodigoProyecto.Name = "CodigoProyecto"
        Me.CodigoProyecto.Size = New System.Drawing.Size(248, 21)
        Me.CodigoProyecto.TabIndex = 97
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(126, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 20)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Código Proyecto"
        '
        'IdDelegacion
        '
        Me.IdDelegacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IdDelegacion", True))
        Me.IdDelegacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdDelegacion.Location = New System.Drawing.Point(280, 154)
        Me.IdDelegacion.Name = "IdDelegacion"
        Me.IdDelegacion.Size = New System.Drawing.Size(248, 21)
        Me.IdDelegacion.TabIndex = 95
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(126, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 20)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "Id Delegación"
        '
        'CodigoCanal
        '
        Me.CodigoCanal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "CodigoCanal", True))
        Me.CodigoCanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCanal.Location = New System.Drawing.Point(280, 126)
        Me.CodigoCanal.Name = "CodigoCanal"
        Me.CodigoCanal.Size = New System.Drawing.Size(248, 21)
        Me.CodigoCanal.TabIndex = 93
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(126, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Código Canal"
        '
        'ConfigPgcGestionForm
        '
        Me.ClientSize = New System.Drawing.Size(845, 635)
        Me.Name = "FormConfigPGCGestion"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_Departamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie_Contaplus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Retencion_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Retencion_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Ventas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Serie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CodigoEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoSeccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoDepartamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoProyecto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdDelegacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoCanal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Cta_Retencion_Comercial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigPGCGestion
    Friend WithEvents Cta_Retencion_Fiscal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cta_Ventas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Serie As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AssociatedSerieLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SerieSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents VatGrid As CapaUtil.TellaNoGrid
    Friend WithEvents VatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Serie_Contaplus As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Proyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cod_Departamento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cta_Retencion_ComercialLabel As System.Windows.Forms.Label
    Friend WithEvents Cta_Retencion_FiscalLabel As System.Windows.Forms.Label
    Friend WithEvents Cta_VentasLabel As System.Windows.Forms.Label
    Friend WithEvents SerieLabel As System.Windows.Forms.Label
    Friend WithEvents Serie_ContaplusLabel As System.Windows.Forms.Label
    Friend WithEvents ProyectoLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_DepartamentoLabel As System.Windows.Forms.Label
    Friend WithEvents AplicarCtaPorArticulo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CodigoEmpresa As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoSeccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CodigoDepartamento As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CodigoProyecto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IdDelegacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CodigoCanal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
