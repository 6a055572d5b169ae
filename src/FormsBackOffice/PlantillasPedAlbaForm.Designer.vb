<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlantillasPedAlbaForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Coeficiente")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.DatosGeneralesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.LineasGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlantillasDataSet = New CapaDatos_Stocks.DsPlantillasPedAlba()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MtoProveedores = New CapaUtil.TellaNoBotonMto()
        Me.ProvBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CAProveedor = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.NombreEditor = New CapaUtil.TellaNoEditorTexto()
        Me.NombreLabel = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Cod_ProveedorUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.Cod_ProveedorLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CargarArtProvButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.DatosGeneralesTabPage.SuspendLayout()
        CType(Me.LineasGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NombreEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(697, 501)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.DatosGeneralesTabPage.Controls.Add(Me.LineasGrid)
        Me.DatosGeneralesTabPage.Controls.Add(Me.GroupBox2)
        Me.DatosGeneralesTabPage.Location = New System.Drawing.Point(1, 23)
        Me.DatosGeneralesTabPage.Name = "UltraTabPageControl1"
        Me.DatosGeneralesTabPage.Size = New System.Drawing.Size(677, 402)
        '
        'Plantillas_PedAlba_LineasUltraGrid
        '
        Me.LineasGrid.ArribaAbajo = False
        Me.LineasGrid.AsignarLayoutEdicion = True
        Me.LineasGrid.AsignarLayoutLectura = False
        Me.LineasGrid.BloquearEdicion = False
        Me.LineasGrid.DataSource = Me.LinesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 282
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.LineasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LineasGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LineasGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.LineasGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LineasGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LineasGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.LineasGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LineasGrid.Location = New System.Drawing.Point(20, 161)
        Me.LineasGrid.Name = "Plantillas_PedAlba_LineasUltraGrid"
        Me.LineasGrid.Size = New System.Drawing.Size(636, 220)
        Me.LineasGrid.TabIndex = 1
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Plantillas_PedAlba_Lineas_Plantillas_PedAlba_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Plantillas_PedAlba_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.PlantillasDataSet
        '
        'PlantillasDataSet
        '
        Me.PlantillasDataSet.DataSetName = "DsPlantillasPedAlba"
        Me.PlantillasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.MtoProveedores)
        Me.GroupBox2.Controls.Add(Me.ProvBuscar)
        Me.GroupBox2.Controls.Add(Me.CAProveedor)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.NombreEditor)
        Me.GroupBox2.Controls.Add(Me.NombreLabel)
        Me.GroupBox2.Controls.Add(Me.CodigoLabel)
        Me.GroupBox2.Controls.Add(Me.Cod_ProveedorUltraMaskedEdit)
        Me.GroupBox2.Controls.Add(Me.CodigoUltraMaskedEdit)
        Me.GroupBox2.Controls.Add(Me.Cod_ProveedorLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(636, 124)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'MtoProveedores
        '
        Me.MtoProveedores.CausesValidation = False
        Me.MtoProveedores.Cfg01_ControlEnlace = Nothing
        Me.MtoProveedores.Cfg02_FormMto = Nothing
        Me.MtoProveedores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoProveedores.Location = New System.Drawing.Point(296, 47)
        Me.MtoProveedores.Name = "MtoProveedores"
        Me.MtoProveedores.Size = New System.Drawing.Size(29, 22)
        Me.MtoProveedores.TabIndex = 405
        Me.MtoProveedores.TabStop = False
        Me.MtoProveedores.Text = ">>"
        Me.MtoProveedores.UseVisualStyleBackColor = True
        '
        'ProvBuscar
        '
        Me.ProvBuscar.CausesValidation = False
        Me.ProvBuscar.Cfg01_ControlEnlace = Nothing
        Me.ProvBuscar.Cfg02_TablaSQL = Nothing
        Me.ProvBuscar.Cfg03_ColumnasSQL = "*"
        Me.ProvBuscar.Cfg04_WhereSQL = ""
        Me.ProvBuscar.Cfg05_OrderBySQL = ""
        Me.ProvBuscar.Cfg06_Enlazado_A_Clave = False
        Me.ProvBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProvBuscar.Location = New System.Drawing.Point(265, 47)
        Me.ProvBuscar.Name = "ProvBuscar"
        Me.ProvBuscar.Size = New System.Drawing.Size(25, 22)
        Me.ProvBuscar.TabIndex = 404
        Me.ProvBuscar.TabStop = False
        Me.ProvBuscar.Text = "..."
        Me.ProvBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProvBuscar.UseVisualStyleBackColor = True
        '
        'CAProveedor
        '
        Me.CAProveedor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAProveedor.Cfg01_ControlEnlace = Nothing
        Me.CAProveedor.cfg02_TablaLectura = Nothing
        Me.CAProveedor.cfg03_ColumnaLectura = Nothing
        Me.CAProveedor.cfg04_ColumnaMostrar = Nothing
        Me.CAProveedor.Location = New System.Drawing.Point(331, 47)
        Me.CAProveedor.Name = "CAProveedor"
        Me.CAProveedor.Size = New System.Drawing.Size(285, 22)
        Me.CAProveedor.TabIndex = 403
        Me.CAProveedor.UseMnemonic = False
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(214, 18)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 20)
        Me.CodigoBuscar.TabIndex = 400
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'NombreUltraTextEditor
        '
        Me.NombreEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Nombre", True))
        Me.NombreEditor.Location = New System.Drawing.Point(130, 78)
        Me.NombreEditor.Name = "NombreUltraTextEditor"
        Me.NombreEditor.Size = New System.Drawing.Size(486, 22)
        Me.NombreEditor.TabIndex = 35
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(30, 82)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 34
        Me.NombreLabel.Text = "Nombre"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(30, 21)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 30
        Me.CodigoLabel.Text = "Código"
        '
        'Cod_ProveedorUltraMaskedEdit
        '
        Me.Cod_ProveedorUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Cod_Proveedor", True))
        Me.Cod_ProveedorUltraMaskedEdit.Location = New System.Drawing.Point(130, 47)
        Me.Cod_ProveedorUltraMaskedEdit.Name = "Cod_ProveedorUltraMaskedEdit"
        Me.Cod_ProveedorUltraMaskedEdit.Size = New System.Drawing.Size(125, 22)
        Me.Cod_ProveedorUltraMaskedEdit.TabIndex = 33
        Me.Cod_ProveedorUltraMaskedEdit.Value = Nothing
        '
        'CodigoUltraMaskedEdit
        '
        Me.CodigoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.CodigoUltraMaskedEdit.Location = New System.Drawing.Point(130, 17)
        Me.CodigoUltraMaskedEdit.Name = "CodigoUltraMaskedEdit"
        Me.CodigoUltraMaskedEdit.Size = New System.Drawing.Size(78, 22)
        Me.CodigoUltraMaskedEdit.TabIndex = 31
        Me.CodigoUltraMaskedEdit.Value = Nothing
        '
        'Cod_ProveedorLabel
        '
        Me.Cod_ProveedorLabel.AutoSize = True
        Me.Cod_ProveedorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_ProveedorLabel.Location = New System.Drawing.Point(30, 51)
        Me.Cod_ProveedorLabel.Name = "Cod_ProveedorLabel"
        Me.Cod_ProveedorLabel.Size = New System.Drawing.Size(94, 15)
        Me.Cod_ProveedorLabel.TabIndex = 32
        Me.Cod_ProveedorLabel.Text = "Cód. Proveedor"
        '
        'UltraTabControl1
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance11
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance13
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.DatosGeneralesTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(9, 46)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(681, 428)
        Me.MainTabControl.TabIndex = 36
        UltraTab1.TabPage = Me.DatosGeneralesTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(677, 402)
        '
        'tsInferior
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CargarArtProvButton})
        Me.BottomToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 478)
        Me.BottomToolStrip.Name = "tsInferior"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(697, 23)
        Me.BottomToolStrip.TabIndex = 37
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'CargarArtProv
        '
        Me.CargarArtProvButton.Image = My.Resources.ImageResource20
        Me.CargarArtProvButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CargarArtProvButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CargarArtProvButton.Name = "CargarArtProv"
        Me.CargarArtProvButton.Size = New System.Drawing.Size(157, 20)
        Me.CargarArtProvButton.Text = "Cargar Art.  con un Prov."
        '
        'FormPlantillasPedAlba
        '
        Me.ClientSize = New System.Drawing.Size(697, 501)
        Me.Name = "FormPlantillasPedAlba"
        Me.Text = "PLANTILLAS DE PEDIDOS Y ALBARANES DE COMPRA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.DatosGeneralesTabPage.ResumeLayout(False)
        CType(Me.LineasGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NombreEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cod_ProveedorUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PlantillasDataSet As CapaDatos_Stocks.DsPlantillasPedAlba
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Cod_ProveedorUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NombreEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents DatosGeneralesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoProveedores As CapaUtil.TellaNoBotonMto
    Friend WithEvents ProvBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAProveedor As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LineasGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Cod_ProveedorLabel As System.Windows.Forms.Label
    Friend WithEvents NombreLabel As System.Windows.Forms.Label
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CargarArtProvButton As System.Windows.Forms.ToolStripButton
End Class
