<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FabricationMaintenanceForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand57 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn398 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn399 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn400 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UG = New CapaUtil.TellaNoGrid()
        Me.FabricacionLineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FabricacionCabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFabricacion = New CapaDatos_Stocks.DsFabricacion()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CAAlmacen2 = New CapaUtil.TellaNoLabelAsociado()
        Me.MtoAlmacenes2 = New CapaUtil.TellaNoBotonMto()
        Me.AlmaBuscar2 = New CapaUtil.TellaNoBotonBuscador()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Almacen_Destino = New CapaUtil.TellaNoEditorNumerico()
        Me.Almacen_Origen = New CapaUtil.TellaNoEditorNumerico()
        Me.Fecha_FabricacionzLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Estado_FabricacionUltraOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.MtoAlmacenes = New CapaUtil.TellaNoBotonMto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoUltraMaskedEdit = New CapaUtil.TellaNoEditorNumerico()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.Fecha_ControlLabel = New System.Windows.Forms.Label()
        Me.Fecha_ControlDateTimePicker = New CapaUtil.TellaNoEditorFecha()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.Estado_FabricacionLabel = New System.Windows.Forms.Label()
        Me.Fecha_FabricacionLabel = New System.Windows.Forms.Label()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.ObservacionesUltraTextEditor = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabControl1 = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.btnListarMP = New System.Windows.Forms.ToolStripButton()
        Me.btnListarOrden = New System.Windows.Forms.ToolStripButton()
        Me.btnListarOR = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonImprimirEtiquetas = New System.Windows.Forms.ToolStripButton()
        Me.btnOrdenFabricacion = New System.Windows.Forms.ToolStripButton()
        Me.btnListarProducto = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FabricacionLineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FabricacionCabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFabricacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Almacen_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Almacen_Origen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Estado_FabricacionUltraOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_ControlDateTimePicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObservacionesUltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ToolStrip1)
        Me.PanelPpal.Controls.Add(Me.UltraTabControl1)
        Me.PanelPpal.Size = New System.Drawing.Size(919, 658)
        Me.PanelPpal.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ToolStrip1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UG)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(891, 556)
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.FabricacionLineasBindingSource
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance18
        UltraGridColumn398.Header.VisiblePosition = 0
        UltraGridColumn399.Header.VisiblePosition = 1
        UltraGridColumn400.Header.VisiblePosition = 2
        UltraGridColumn401.Header.VisiblePosition = 3
        UltraGridColumn402.Header.VisiblePosition = 4
        UltraGridColumn403.Header.VisiblePosition = 5
        UltraGridBand57.Columns.AddRange(New Object() {UltraGridColumn398, UltraGridColumn399, UltraGridColumn400, UltraGridColumn401, UltraGridColumn402, UltraGridColumn403})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand57)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance17.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance19
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance10
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        ScrollBarLook2.Appearance = Appearance6
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance5
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance4
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.UG.Location = New System.Drawing.Point(15, 268)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(864, 270)
        Me.UG.TabIndex = 15
        '
        'FabricacionLineasBindingSource
        '
        Me.FabricacionLineasBindingSource.DataMember = "FK_Fabricacion_Lineas_Fabricacion_Cabecera"
        Me.FabricacionLineasBindingSource.DataSource = Me.FabricacionCabeceraBindingSource
        '
        'FabricacionCabeceraBindingSource
        '
        Me.FabricacionCabeceraBindingSource.DataMember = "Fabricacion_Cabecera"
        Me.FabricacionCabeceraBindingSource.DataSource = Me.DsFabricacion
        '
        'DsFabricacion
        '
        Me.DsFabricacion.DataSetName = "DsFabricacion"
        Me.DsFabricacion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CAAlmacen2)
        Me.GroupBox1.Controls.Add(Me.MtoAlmacenes2)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Almacen_Destino)
        Me.GroupBox1.Controls.Add(Me.Almacen_Origen)
        Me.GroupBox1.Controls.Add(Me.Fecha_FabricacionzLabelFormat)
        Me.GroupBox1.Controls.Add(Me.Estado_FabricacionUltraOptionSet)
        Me.GroupBox1.Controls.Add(Me.MtoAlmacenes)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.AlmaBuscar)
        Me.GroupBox1.Controls.Add(Me.CodigoUltraMaskedEdit)
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.Fecha_ControlLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_ControlDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Controls.Add(Me.Estado_FabricacionLabel)
        Me.GroupBox1.Controls.Add(Me.Fecha_FabricacionLabel)
        Me.GroupBox1.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox1.Controls.Add(Me.ObservacionesUltraTextEditor)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(864, 248)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'CAAlmacen2
        '
        Me.CAAlmacen2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen2.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen2.cfg02_TablaLectura = Nothing
        Me.CAAlmacen2.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen2.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen2.Location = New System.Drawing.Point(595, 77)
        Me.CAAlmacen2.Name = "CAAlmacen2"
        Me.CAAlmacen2.Size = New System.Drawing.Size(251, 20)
        Me.CAAlmacen2.TabIndex = 413
        Me.CAAlmacen2.UseMnemonic = False
        '
        'MtoAlmacenes2
        '
        Me.MtoAlmacenes2.CausesValidation = False
        Me.MtoAlmacenes2.Cfg01_ControlEnlace = Nothing
        Me.MtoAlmacenes2.Cfg02_FormMto = Nothing
        Me.MtoAlmacenes2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAlmacenes2.Location = New System.Drawing.Point(559, 77)
        Me.MtoAlmacenes2.Name = "MtoAlmacenes2"
        Me.MtoAlmacenes2.Size = New System.Drawing.Size(30, 20)
        Me.MtoAlmacenes2.TabIndex = 412
        Me.MtoAlmacenes2.TabStop = False
        Me.MtoAlmacenes2.Text = ">>"
        Me.MtoAlmacenes2.UseVisualStyleBackColor = True
        '
        'AlmaBuscar2
        '
        Me.AlmaBuscar2.CausesValidation = False
        Me.AlmaBuscar2.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar2.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar2.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar2.Cfg04_WhereSQL = ""
        Me.AlmaBuscar2.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar2.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar2.Location = New System.Drawing.Point(523, 76)
        Me.AlmaBuscar2.Name = "AlmaBuscar2"
        Me.AlmaBuscar2.Size = New System.Drawing.Size(30, 20)
        Me.AlmaBuscar2.TabIndex = 411
        Me.AlmaBuscar2.TabStop = False
        Me.AlmaBuscar2.Text = "..."
        Me.AlmaBuscar2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(291, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 15)
        Me.Label1.TabIndex = 410
        Me.Label1.Text = "Código Almacén Destino"
        '
        'Almacen_Destino
        '
        Me.Almacen_Destino.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Almacen_Destino", True))
        Me.Almacen_Destino.Location = New System.Drawing.Point(472, 76)
        Me.Almacen_Destino.Name = "Almacen_Destino"
        Me.Almacen_Destino.Size = New System.Drawing.Size(45, 22)
        Me.Almacen_Destino.TabIndex = 409
        Me.Almacen_Destino.Value = Nothing
        '
        'Almacen_Origen
        '
        Me.Almacen_Origen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Almacen_Origen", True))
        Me.Almacen_Origen.Location = New System.Drawing.Point(451, 45)
        Me.Almacen_Origen.Name = "Almacen_Origen"
        Me.Almacen_Origen.Size = New System.Drawing.Size(66, 22)
        Me.Almacen_Origen.TabIndex = 408
        Me.Almacen_Origen.Value = Nothing
        '
        'Fecha_FabricacionzLabelFormat
        '
        Me.Fecha_FabricacionzLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha_FabricacionzLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha_FabricacionzLabelFormat.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Fecha_Fabricacion", True))
        Me.Fecha_FabricacionzLabelFormat.Location = New System.Drawing.Point(158, 121)
        Me.Fecha_FabricacionzLabelFormat.Name = "Fecha_FabricacionzLabelFormat"
        Me.Fecha_FabricacionzLabelFormat.Size = New System.Drawing.Size(96, 21)
        Me.Fecha_FabricacionzLabelFormat.TabIndex = 407
        Me.Fecha_FabricacionzLabelFormat.Value = Nothing
        Me.Fecha_FabricacionzLabelFormat.VerFechaLimite = New Date(0)
        '
        'Estado_FabricacionUltraOptionSet
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.Estado_FabricacionUltraOptionSet.Appearance = Appearance14
        Me.Estado_FabricacionUltraOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.Estado_FabricacionUltraOptionSet.BloquearEdicion = False
        Me.Estado_FabricacionUltraOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Estado_FabricacionUltraOptionSet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Estado_Fabricacion", True))
        Me.Estado_FabricacionUltraOptionSet.ItemAppearance = Appearance3
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "Fabricado"
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "No Fabricado"
        Me.Estado_FabricacionUltraOptionSet.Items.Add(ValueListItem5)
        Me.Estado_FabricacionUltraOptionSet.Items.Add(ValueListItem6)
        Me.Estado_FabricacionUltraOptionSet.ItemSpacingVertical = 5
        Me.Estado_FabricacionUltraOptionSet.Location = New System.Drawing.Point(158, 72)
        Me.Estado_FabricacionUltraOptionSet.Name = "Estado_FabricacionUltraOptionSet"
        Me.Estado_FabricacionUltraOptionSet.Size = New System.Drawing.Size(133, 46)
        Me.Estado_FabricacionUltraOptionSet.TabIndex = 403
        '
        'MtoAlmacenes
        '
        Me.MtoAlmacenes.CausesValidation = False
        Me.MtoAlmacenes.Cfg01_ControlEnlace = Nothing
        Me.MtoAlmacenes.Cfg02_FormMto = Nothing
        Me.MtoAlmacenes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoAlmacenes.Location = New System.Drawing.Point(559, 46)
        Me.MtoAlmacenes.Name = "MtoAlmacenes"
        Me.MtoAlmacenes.Size = New System.Drawing.Size(30, 20)
        Me.MtoAlmacenes.TabIndex = 402
        Me.MtoAlmacenes.TabStop = False
        Me.MtoAlmacenes.Text = ">>"
        Me.MtoAlmacenes.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(229, 17)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(14, 21)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 14
        Me.CodigoLabel.Text = "Código"
        '
        'AlmaBuscar
        '
        Me.AlmaBuscar.CausesValidation = False
        Me.AlmaBuscar.Cfg01_ControlEnlace = Nothing
        Me.AlmaBuscar.Cfg02_TablaSQL = Nothing
        Me.AlmaBuscar.Cfg03_ColumnasSQL = "*"
        Me.AlmaBuscar.Cfg04_WhereSQL = ""
        Me.AlmaBuscar.Cfg05_OrderBySQL = ""
        Me.AlmaBuscar.Cfg06_Enlazado_A_Clave = False
        Me.AlmaBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmaBuscar.Location = New System.Drawing.Point(523, 46)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(30, 20)
        Me.AlmaBuscar.TabIndex = 401
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'CodigoUltraMaskedEdit
        '
        Me.CodigoUltraMaskedEdit.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Codigo", True))
        Me.CodigoUltraMaskedEdit.Location = New System.Drawing.Point(158, 17)
        Me.CodigoUltraMaskedEdit.Name = "CodigoUltraMaskedEdit"
        Me.CodigoUltraMaskedEdit.Size = New System.Drawing.Size(66, 22)
        Me.CodigoUltraMaskedEdit.TabIndex = 15
        Me.CodigoUltraMaskedEdit.Value = Nothing
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Location = New System.Drawing.Point(595, 47)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(251, 20)
        Me.CAAlmacen.TabIndex = 400
        Me.CAAlmacen.UseMnemonic = False
        '
        'Fecha_ControlLabel
        '
        Me.Fecha_ControlLabel.AutoSize = True
        Me.Fecha_ControlLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_ControlLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_ControlLabel.Location = New System.Drawing.Point(14, 49)
        Me.Fecha_ControlLabel.Name = "Fecha_ControlLabel"
        Me.Fecha_ControlLabel.Size = New System.Drawing.Size(102, 15)
        Me.Fecha_ControlLabel.TabIndex = 16
        Me.Fecha_ControlLabel.Text = "Fecha de Control"
        '
        'Fecha_ControlDateTimePicker
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_ControlDateTimePicker.Appearance = Appearance1
        Me.Fecha_ControlDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Fecha_Control", True))
        Me.Fecha_ControlDateTimePicker.DataFilter = ZFiltroGridFecha1
        Me.Fecha_ControlDateTimePicker.Location = New System.Drawing.Point(158, 46)
        Me.Fecha_ControlDateTimePicker.Name = "Fecha_ControlDateTimePicker"
        Me.Fecha_ControlDateTimePicker.Size = New System.Drawing.Size(96, 22)
        Me.Fecha_ControlDateTimePicker.TabIndex = 17
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(291, 49)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(140, 15)
        Me.AlmacenLabel.TabIndex = 18
        Me.AlmacenLabel.Text = "Código Almacén Origen"
        '
        'Estado_FabricacionLabel
        '
        Me.Estado_FabricacionLabel.AutoSize = True
        Me.Estado_FabricacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.Estado_FabricacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Estado_FabricacionLabel.Location = New System.Drawing.Point(14, 79)
        Me.Estado_FabricacionLabel.Name = "Estado_FabricacionLabel"
        Me.Estado_FabricacionLabel.Size = New System.Drawing.Size(132, 15)
        Me.Estado_FabricacionLabel.TabIndex = 20
        Me.Estado_FabricacionLabel.Text = "Estado de Fabricación"
        '
        'Fecha_FabricacionLabel
        '
        Me.Fecha_FabricacionLabel.AutoSize = True
        Me.Fecha_FabricacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.Fecha_FabricacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_FabricacionLabel.Location = New System.Drawing.Point(14, 124)
        Me.Fecha_FabricacionLabel.Name = "Fecha_FabricacionLabel"
        Me.Fecha_FabricacionLabel.Size = New System.Drawing.Size(127, 15)
        Me.Fecha_FabricacionLabel.TabIndex = 22
        Me.Fecha_FabricacionLabel.Text = "Fecha de Fabricación"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.BackColor = System.Drawing.Color.Transparent
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(14, 151)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 26
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'ObservacionesUltraTextEditor
        '
        Me.ObservacionesUltraTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FabricacionCabeceraBindingSource, "Observaciones", True))
        Me.ObservacionesUltraTextEditor.Location = New System.Drawing.Point(158, 150)
        Me.ObservacionesUltraTextEditor.Multiline = True
        Me.ObservacionesUltraTextEditor.Name = "ObservacionesUltraTextEditor"
        Me.ObservacionesUltraTextEditor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObservacionesUltraTextEditor.Size = New System.Drawing.Size(688, 78)
        Me.ObservacionesUltraTextEditor.TabIndex = 27
        '
        'UltraTabControl1
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.UltraTabControl1.ActiveTabAppearance = Appearance11
        Me.UltraTabControl1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl1.ClientAreaAppearance = Appearance13
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Location = New System.Drawing.Point(12, 46)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(895, 582)
        Me.UltraTabControl1.TabIndex = 32
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.UltraTabControl1.TabStop = False
        Me.UltraTabControl1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(891, 556)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnListarMP, Me.btnListarOrden, Me.btnListarOR, Me.ToolStripButtonImprimirEtiquetas, Me.btnOrdenFabricacion, Me.btnListarProducto})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 633)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ToolStrip1.Size = New System.Drawing.Size(919, 25)
        Me.ToolStrip1.TabIndex = 33
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnListarMP
        '
        Me.btnListarMP.Image = My.Resources.Resources.ImageResource13
        Me.btnListarMP.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnListarMP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnListarMP.Name = "btnListarMP"
        Me.btnListarMP.Size = New System.Drawing.Size(129, 22)
        Me.btnListarMP.Text = "Listar Materia Prima"
        '
        'btnListarOrden
        '
        Me.btnListarOrden.Image = My.Resources.Resources.ImageResource11
        Me.btnListarOrden.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnListarOrden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnListarOrden.Name = "btnListarOrden"
        Me.btnListarOrden.Size = New System.Drawing.Size(88, 22)
        Me.btnListarOrden.Text = "Listar Orden"
        '
        'btnListarOR
        '
        Me.btnListarOR.Image = My.Resources.Resources.ImageResource12
        Me.btnListarOR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnListarOR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnListarOR.Name = "btnListarOR"
        Me.btnListarOR.Size = New System.Drawing.Size(143, 22)
        Me.btnListarOR.Text = "Listar Orden Resumida"
        '
        'ToolStripButtonImprimirEtiquetas
        '
        Me.ToolStripButtonImprimirEtiquetas.Image = My.Resources.Resources.ImageResource05
        Me.ToolStripButtonImprimirEtiquetas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonImprimirEtiquetas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonImprimirEtiquetas.Name = "ToolStripButtonImprimirEtiquetas"
        Me.ToolStripButtonImprimirEtiquetas.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripButtonImprimirEtiquetas.Text = "Imprimir Etiquetas"
        '
        'btnOrdenFabricacion
        '
        Me.btnOrdenFabricacion.Image = My.Resources.Resources.ImageResource15
        Me.btnOrdenFabricacion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOrdenFabricacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOrdenFabricacion.Name = "btnOrdenFabricacion"
        Me.btnOrdenFabricacion.Size = New System.Drawing.Size(138, 22)
        Me.btnOrdenFabricacion.Text = "Orden De Fabricación"
        '
        'btnListarProducto
        '
        Me.btnListarProducto.Image = My.Resources.Resources.ImageResource13
        Me.btnListarProducto.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnListarProducto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnListarProducto.Name = "btnListarProducto"
        Me.btnListarProducto.Size = New System.Drawing.Size(202, 22)
        Me.btnListarProducto.Text = "Listar Materia Prima por Producto"
        '
        'FormFabricacion
        '
        Me.ClientSize = New System.Drawing.Size(919, 658)
        Me.Name = "FormFabricacion"
        Me.Text = "MANTENIMIENTO DE FABRICACIÓN"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FabricacionLineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FabricacionCabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFabricacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Almacen_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Almacen_Origen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Estado_FabricacionUltraOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoUltraMaskedEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_ControlDateTimePicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObservacionesUltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UG As CapaUtil.TellaNoGrid
    Friend WithEvents FabricacionLineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FabricacionCabeceraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFabricacion As CapaDatos_Stocks.DsFabricacion
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CAAlmacen2 As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MtoAlmacenes2 As CapaUtil.TellaNoBotonMto
    Friend WithEvents AlmaBuscar2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Almacen_Destino As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Almacen_Origen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Fecha_FabricacionzLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Estado_FabricacionUltraOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents MtoAlmacenes As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoUltraMaskedEdit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Fecha_ControlLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_ControlDateTimePicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents AlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents Estado_FabricacionLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_FabricacionLabel As System.Windows.Forms.Label
    Friend WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents ObservacionesUltraTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabControl1 As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents btnListarMP As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnListarOrden As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnListarOR As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonImprimirEtiquetas As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOrdenFabricacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnListarProducto As System.Windows.Forms.ToolStripButton
End Class
