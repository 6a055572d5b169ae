<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelOffersForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Etiqueta", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreFichero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoEtiqueta")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodModelo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloDescripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoV")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloEspaciadoH")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAltura")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeloAnchura")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenInferior")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenSuperior")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenDerecho")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelMargenIzquierdo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAltura")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelAnchura")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PapelOrientacionVertical")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.SortOrderOption = New CapaUtil.TellaNoEditorOption
        Me.UnitsGroup = New System.Windows.Forms.GroupBox
        Me.WarehouseGroup = New System.Windows.Forms.GroupBox
        Me.WarehouseLinkedLabel = New CapaUtil.TellaNoLabelAsociado
        Me.WarehouseEditor = New CapaUtil.TellaNoEditorNumerico
        Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.UnitsOption = New CapaUtil.TellaNoEditorOption
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelFechaInicialMinima = New System.Windows.Forms.Label
        Me.MinStartDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.OfferTypeOption = New CapaUtil.TellaNoEditorOption
        Me.Fecha_Final_OfertaLabel = New System.Windows.Forms.Label
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.Fecha_Inicial_OfertaLabel = New System.Windows.Forms.Label
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.Tipo_Oferta_ActivaLabel = New System.Windows.Forms.Label
        Me.EndDepartmentSearch = New CapaUtil.TellaNoBotonBuscador
        Me.StartDepartmentSearch = New CapaUtil.TellaNoBotonBuscador
        Me.EndDepartment = New CapaUtil.TellaNoEditorNumerico
        Me.StartDepartment = New CapaUtil.TellaNoEditorNumerico
        Me.EndArticleSearch = New CapaUtil.TellaNoBotonBuscador
        Me.StartArticleSearch = New CapaUtil.TellaNoBotonBuscador
        Me.EndArticle = New CapaUtil.TellaNoEditorNumerico
        Me.StartArticle = New CapaUtil.TellaNoEditorNumerico
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SortOrderOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UnitsGroup.SuspendLayout()
        Me.WarehouseGroup.SuspendLayout()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MinStartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndArticle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartArticle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(794, 454)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SortOrderOption)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(337, 243)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(226, 78)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ORDENACIÓN DE LAS ETIQUETAS"
        '
        'SortOrderOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SortOrderOption.Appearance = Appearance1
        Me.SortOrderOption.BackColor = System.Drawing.Color.Transparent
        Me.SortOrderOption.BloquearEdicion = False
        Me.SortOrderOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SortOrderOption.CheckedIndex = 0
        Me.SortOrderOption.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Por Artículo"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Por Departamento de Venta"
        Me.SortOrderOption.Items.Add(ValueListItem1)
        Me.SortOrderOption.Items.Add(ValueListItem2)
        Me.SortOrderOption.ItemSpacingVertical = 10
        Me.SortOrderOption.Location = New System.Drawing.Point(17, 20)
        Me.SortOrderOption.Name = "TellaNoEditorOption3"
        Me.SortOrderOption.Size = New System.Drawing.Size(185, 55)
        Me.SortOrderOption.TabIndex = 0
        Me.SortOrderOption.Text = "Por Artículo"
        '
        'UnitsGroup
        '
        Me.UnitsGroup.Controls.Add(Me.WarehouseGroup)
        Me.UnitsGroup.Controls.Add(Me.UnitsOption)
        Me.UnitsGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsGroup.Location = New System.Drawing.Point(8, 327)
        Me.UnitsGroup.Name = "GroupBoxUnidades"
        Me.UnitsGroup.Size = New System.Drawing.Size(555, 106)
        Me.UnitsGroup.TabIndex = 3
        Me.UnitsGroup.TabStop = False
        '
        'WarehouseGroup
        '
        Me.WarehouseGroup.Controls.Add(Me.WarehouseLinkedLabel)
        Me.WarehouseGroup.Controls.Add(Me.WarehouseEditor)
        Me.WarehouseGroup.Controls.Add(Me.AlmaBuscar)
        Me.WarehouseGroup.Location = New System.Drawing.Point(12, 43)
        Me.WarehouseGroup.Name = "GroupBoxAlmacen"
        Me.WarehouseGroup.Size = New System.Drawing.Size(529, 57)
        Me.WarehouseGroup.TabIndex = 1
        Me.WarehouseGroup.TabStop = False
        Me.WarehouseGroup.Text = "Almacén"
        '
        'WarehouseLinkedLabel
        '
        Me.WarehouseLinkedLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WarehouseLinkedLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WarehouseLinkedLabel.Cfg01_ControlEnlace = Nothing
        Me.WarehouseLinkedLabel.cfg02_TablaLectura = Nothing
        Me.WarehouseLinkedLabel.cfg03_ColumnaLectura = Nothing
        Me.WarehouseLinkedLabel.cfg04_ColumnaMostrar = Nothing
        Me.WarehouseLinkedLabel.Location = New System.Drawing.Point(131, 25)
        Me.WarehouseLinkedLabel.Name = "CAAlma"
        Me.WarehouseLinkedLabel.Size = New System.Drawing.Size(388, 21)
        Me.WarehouseLinkedLabel.TabIndex = 420
        Me.WarehouseLinkedLabel.UseMnemonic = False
        '
        'WarehouseEditor
        '
        Me.WarehouseEditor.Location = New System.Drawing.Point(6, 24)
        Me.WarehouseEditor.Name = "Alma"
        Me.WarehouseEditor.Size = New System.Drawing.Size(77, 22)
        Me.WarehouseEditor.TabIndex = 0
        Me.WarehouseEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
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
        Me.AlmaBuscar.Location = New System.Drawing.Point(90, 23)
        Me.AlmaBuscar.Name = "AlmaBuscar"
        Me.AlmaBuscar.Size = New System.Drawing.Size(35, 24)
        Me.AlmaBuscar.TabIndex = 1
        Me.AlmaBuscar.TabStop = False
        Me.AlmaBuscar.Text = "..."
        Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AlmaBuscar.UseVisualStyleBackColor = True
        '
        'UnitsOption
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.UnitsOption.Appearance = Appearance3
        Me.UnitsOption.BackColor = System.Drawing.Color.Transparent
        Me.UnitsOption.BloquearEdicion = False
        Me.UnitsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UnitsOption.CheckedIndex = 0
        Me.UnitsOption.ItemAppearance = Appearance4
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Una Unidad"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Unidades Existentes"
        Me.UnitsOption.Items.Add(ValueListItem3)
        Me.UnitsOption.Items.Add(ValueListItem4)
        Me.UnitsOption.ItemSpacingHorizontal = 50
        Me.UnitsOption.ItemSpacingVertical = 10
        Me.UnitsOption.Location = New System.Drawing.Point(152, 14)
        Me.UnitsOption.Name = "TellaNoEditorOptionUnidades"
        Me.UnitsOption.Size = New System.Drawing.Size(298, 26)
        Me.UnitsOption.TabIndex = 0
        Me.UnitsOption.Text = "Una Unidad"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(15, 83)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(178, 40)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(15, 136)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(178, 40)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(15, 20)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(178, 50)
        Me.AcceptButton.TabIndex = 3
        Me.AcceptButton.Text = "EMITIR ETIQUETAS"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelFechaInicialMinima)
        Me.GroupBox2.Controls.Add(Me.MinStartDateEditor)
        Me.GroupBox2.Controls.Add(Me.OfferTypeOption)
        Me.GroupBox2.Controls.Add(Me.Fecha_Final_OfertaLabel)
        Me.GroupBox2.Controls.Add(Me.EndDateEditor)
        Me.GroupBox2.Controls.Add(Me.Fecha_Inicial_OfertaLabel)
        Me.GroupBox2.Controls.Add(Me.StartDateEditor)
        Me.GroupBox2.Controls.Add(Me.Tipo_Oferta_ActivaLabel)
        Me.GroupBox2.Controls.Add(Me.EndDepartmentSearch)
        Me.GroupBox2.Controls.Add(Me.StartDepartmentSearch)
        Me.GroupBox2.Controls.Add(Me.EndDepartment)
        Me.GroupBox2.Controls.Add(Me.StartDepartment)
        Me.GroupBox2.Controls.Add(Me.EndArticleSearch)
        Me.GroupBox2.Controls.Add(Me.StartArticleSearch)
        Me.GroupBox2.Controls.Add(Me.EndArticle)
        Me.GroupBox2.Controls.Add(Me.StartArticle)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 232)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'LabelFechaInicialMinima
        '
        Me.LabelFechaInicialMinima.AutoSize = True
        Me.LabelFechaInicialMinima.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFechaInicialMinima.Location = New System.Drawing.Point(9, 73)
        Me.LabelFechaInicialMinima.Name = "LabelFechaInicialMinima"
        Me.LabelFechaInicialMinima.Size = New System.Drawing.Size(157, 15)
        Me.LabelFechaInicialMinima.TabIndex = 411
        Me.LabelFechaInicialMinima.Text = "Fecha Mínima Inicio Oferta"
        '
        'MinStartDateEditor
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.MinStartDateEditor.Appearance = Appearance8
        Me.MinStartDateEditor.DataFilter = zFiltroGridFecha1
        Me.MinStartDateEditor.Location = New System.Drawing.Point(224, 69)
        Me.MinStartDateEditor.Name = "FechaInicialMinima"
        Me.MinStartDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.MinStartDateEditor.TabIndex = 1
        '
        'OfferTypeOption
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.OfferTypeOption.Appearance = Appearance12
        Me.OfferTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.OfferTypeOption.BloquearEdicion = False
        Me.OfferTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OfferTypeOption.CheckedIndex = 0
        Me.OfferTypeOption.ItemAppearance = Appearance9
        ValueListItem5.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem5.DisplayText = "Precio o Descuento"
        ValueListItem6.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem6.DisplayText = "Regalo"
        ValueListItem7.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem7.DisplayText = "Segundas Unidades"
        ValueListItem8.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem8.DisplayText = "Conjunto"
        ValueListItem9.DataValue = New Decimal(New Integer() {5, 0, 0, 0})
        ValueListItem9.DisplayText = "Por Cantidad"
        Me.OfferTypeOption.Items.Add(ValueListItem5)
        Me.OfferTypeOption.Items.Add(ValueListItem6)
        Me.OfferTypeOption.Items.Add(ValueListItem7)
        Me.OfferTypeOption.Items.Add(ValueListItem8)
        Me.OfferTypeOption.Items.Add(ValueListItem9)
        Me.OfferTypeOption.ItemSpacingHorizontal = 15
        Me.OfferTypeOption.ItemSpacingVertical = 10
        Me.OfferTypeOption.Location = New System.Drawing.Point(120, 22)
        Me.OfferTypeOption.Name = "Tipo_Oferta_Activa"
        Me.OfferTypeOption.Size = New System.Drawing.Size(630, 25)
        Me.OfferTypeOption.TabIndex = 0
        Me.OfferTypeOption.Text = "Precio o Descuento"
        Me.OfferTypeOption.TextIndentation = 5
        '
        'Fecha_Final_OfertaLabel
        '
        Me.Fecha_Final_OfertaLabel.AutoSize = True
        Me.Fecha_Final_OfertaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Final_OfertaLabel.Location = New System.Drawing.Point(476, 112)
        Me.Fecha_Final_OfertaLabel.Name = "Fecha_Final_OfertaLabel"
        Me.Fecha_Final_OfertaLabel.Size = New System.Drawing.Size(70, 15)
        Me.Fecha_Final_OfertaLabel.TabIndex = 408
        Me.Fecha_Final_OfertaLabel.Text = "Fecha Final"
        '
        'EndDateEditor
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance10
        Me.EndDateEditor.DataFilter = zFiltroGridFecha2
        Me.EndDateEditor.Location = New System.Drawing.Point(630, 108)
        Me.EndDateEditor.Name = "Fecha_Final_Oferta"
        Me.EndDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.EndDateEditor.TabIndex = 3
        '
        'Fecha_Inicial_OfertaLabel
        '
        Me.Fecha_Inicial_OfertaLabel.AutoSize = True
        Me.Fecha_Inicial_OfertaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_Inicial_OfertaLabel.Location = New System.Drawing.Point(9, 112)
        Me.Fecha_Inicial_OfertaLabel.Name = "Fecha_Inicial_OfertaLabel"
        Me.Fecha_Inicial_OfertaLabel.Size = New System.Drawing.Size(77, 15)
        Me.Fecha_Inicial_OfertaLabel.TabIndex = 406
        Me.Fecha_Inicial_OfertaLabel.Text = "Fecha Inicial"
        '
        'StartDateEditor
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance11
        Me.StartDateEditor.DataFilter = zFiltroGridFecha3
        Me.StartDateEditor.Location = New System.Drawing.Point(224, 108)
        Me.StartDateEditor.Name = "Fecha_Inicial_Oferta"
        Me.StartDateEditor.Size = New System.Drawing.Size(95, 22)
        Me.StartDateEditor.TabIndex = 2
        '
        'Tipo_Oferta_ActivaLabel
        '
        Me.Tipo_Oferta_ActivaLabel.AutoSize = True
        Me.Tipo_Oferta_ActivaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_Oferta_ActivaLabel.Location = New System.Drawing.Point(9, 27)
        Me.Tipo_Oferta_ActivaLabel.Name = "Tipo_Oferta_ActivaLabel"
        Me.Tipo_Oferta_ActivaLabel.Size = New System.Drawing.Size(87, 15)
        Me.Tipo_Oferta_ActivaLabel.TabIndex = 405
        Me.Tipo_Oferta_ActivaLabel.Text = "Tipo de Oferta"
        '
        'EndDepartmentSearch
        '
        Me.EndDepartmentSearch.CausesValidation = False
        Me.EndDepartmentSearch.Cfg01_ControlEnlace = Nothing
        Me.EndDepartmentSearch.Cfg02_TablaSQL = Nothing
        Me.EndDepartmentSearch.Cfg03_ColumnasSQL = "*"
        Me.EndDepartmentSearch.Cfg04_WhereSQL = ""
        Me.EndDepartmentSearch.Cfg05_OrderBySQL = ""
        Me.EndDepartmentSearch.Cfg06_Enlazado_A_Clave = False
        Me.EndDepartmentSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDepartmentSearch.Location = New System.Drawing.Point(709, 188)
        Me.EndDepartmentSearch.Name = "DeptoFinBuscar"
        Me.EndDepartmentSearch.Size = New System.Drawing.Size(35, 22)
        Me.EndDepartmentSearch.TabIndex = 9
        Me.EndDepartmentSearch.TabStop = False
        Me.EndDepartmentSearch.Text = "..."
        Me.EndDepartmentSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndDepartmentSearch.UseVisualStyleBackColor = True
        '
        'StartDepartmentSearch
        '
        Me.StartDepartmentSearch.CausesValidation = False
        Me.StartDepartmentSearch.Cfg01_ControlEnlace = Nothing
        Me.StartDepartmentSearch.Cfg02_TablaSQL = Nothing
        Me.StartDepartmentSearch.Cfg03_ColumnasSQL = "*"
        Me.StartDepartmentSearch.Cfg04_WhereSQL = ""
        Me.StartDepartmentSearch.Cfg05_OrderBySQL = ""
        Me.StartDepartmentSearch.Cfg06_Enlazado_A_Clave = False
        Me.StartDepartmentSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDepartmentSearch.Location = New System.Drawing.Point(709, 150)
        Me.StartDepartmentSearch.Name = "DeptoIniBuscar"
        Me.StartDepartmentSearch.Size = New System.Drawing.Size(35, 22)
        Me.StartDepartmentSearch.TabIndex = 7
        Me.StartDepartmentSearch.TabStop = False
        Me.StartDepartmentSearch.Text = "..."
        Me.StartDepartmentSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartDepartmentSearch.UseVisualStyleBackColor = True
        '
        'EndDepartment
        '
        Me.EndDepartment.Location = New System.Drawing.Point(630, 188)
        Me.EndDepartment.Name = "DeptoFin"
        Me.EndDepartment.Size = New System.Drawing.Size(68, 22)
        Me.EndDepartment.TabIndex = 8
        Me.EndDepartment.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'StartDepartment
        '
        Me.StartDepartment.Location = New System.Drawing.Point(630, 150)
        Me.StartDepartment.Name = "DeptoIni"
        Me.StartDepartment.Size = New System.Drawing.Size(68, 22)
        Me.StartDepartment.TabIndex = 6
        Me.StartDepartment.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'EndArticleSearch
        '
        Me.EndArticleSearch.CausesValidation = False
        Me.EndArticleSearch.Cfg01_ControlEnlace = Nothing
        Me.EndArticleSearch.Cfg02_TablaSQL = Nothing
        Me.EndArticleSearch.Cfg03_ColumnasSQL = "*"
        Me.EndArticleSearch.Cfg04_WhereSQL = ""
        Me.EndArticleSearch.Cfg05_OrderBySQL = ""
        Me.EndArticleSearch.Cfg06_Enlazado_A_Clave = False
        Me.EndArticleSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndArticleSearch.Location = New System.Drawing.Point(325, 188)
        Me.EndArticleSearch.Name = "ArtFinBuscar"
        Me.EndArticleSearch.Size = New System.Drawing.Size(35, 22)
        Me.EndArticleSearch.TabIndex = 400
        Me.EndArticleSearch.TabStop = False
        Me.EndArticleSearch.Text = "..."
        Me.EndArticleSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndArticleSearch.UseVisualStyleBackColor = True
        '
        'StartArticleSearch
        '
        Me.StartArticleSearch.CausesValidation = False
        Me.StartArticleSearch.Cfg01_ControlEnlace = Nothing
        Me.StartArticleSearch.Cfg02_TablaSQL = Nothing
        Me.StartArticleSearch.Cfg03_ColumnasSQL = "*"
        Me.StartArticleSearch.Cfg04_WhereSQL = ""
        Me.StartArticleSearch.Cfg05_OrderBySQL = ""
        Me.StartArticleSearch.Cfg06_Enlazado_A_Clave = False
        Me.StartArticleSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartArticleSearch.Location = New System.Drawing.Point(325, 150)
        Me.StartArticleSearch.Name = "ArtIniBuscar"
        Me.StartArticleSearch.Size = New System.Drawing.Size(35, 22)
        Me.StartArticleSearch.TabIndex = 398
        Me.StartArticleSearch.TabStop = False
        Me.StartArticleSearch.Text = "..."
        Me.StartArticleSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartArticleSearch.UseVisualStyleBackColor = True
        '
        'EndArticle
        '
        Me.EndArticle.Location = New System.Drawing.Point(136, 188)
        Me.EndArticle.Name = "ArtFin"
        Me.EndArticle.Size = New System.Drawing.Size(183, 22)
        Me.EndArticle.TabIndex = 5
        Me.EndArticle.Value = Nothing
        '
        'StartArticle
        '
        Me.StartArticle.Location = New System.Drawing.Point(136, 150)
        Me.StartArticle.Name = "ArtIni"
        Me.StartArticle.Size = New System.Drawing.Size(183, 22)
        Me.StartArticle.TabIndex = 4
        Me.StartArticle.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(476, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Departamento Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(476, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Departamento Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Artículo Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Artículo Inicial"
        '
        'LabelCombo
        '
        Me.LabelCombo.AutoEdit = False
        Me.LabelCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LabelCombo.DataSource = Me.LabelBindingSource
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.LabelCombo.DisplayLayout.Appearance = Appearance13
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.Caption = "Altura Etiqueta"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.Caption = "Anchura Etiqueta"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.Caption = "Papel Altura"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.Caption = "Papel Anchura"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.LabelCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LabelCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LabelCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelCombo.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.LabelCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.LabelCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.LabelCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LabelCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.LabelCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LabelCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.LabelCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.LabelCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.LabelCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.LabelCombo.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.LabelCombo.DisplayLayout.Override.CellAppearance = Appearance20
        Me.LabelCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LabelCombo.DisplayLayout.Override.CellPadding = 0
        Me.LabelCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.LabelCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
        Me.LabelCombo.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.LabelCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.LabelCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.LabelCombo.DisplayLayout.Override.RowAppearance = Appearance23
        Me.LabelCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.LabelCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LabelCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LabelCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.LabelCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LabelCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LabelCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.LabelCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LabelCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.LabelCombo.DisplayMember = "Descripcion"
        Me.LabelCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.LabelCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCombo.Location = New System.Drawing.Point(61, 34)
        Me.LabelCombo.Name = "UltraCombo1"
        Me.LabelCombo.Size = New System.Drawing.Size(245, 22)
        Me.LabelCombo.TabIndex = 0
        Me.LabelCombo.ValueMember = "NombreFichero"
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDesignDataSet
        '
        'LabelDesignDataSet
        '
        Me.LabelDesignDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDesignDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.LabelCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 243)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(323, 78)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.AcceptButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(572, 243)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(209, 197)
        Me.Panel1.TabIndex = 412
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.UnitsGroup)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Location = New System.Drawing.Point(7, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(781, 441)
        Me.Panel2.TabIndex = 413
        '
        'LabelOffersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 454)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FormEtiOfertas"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS DE OFERTAS DE ARTÍCULOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.SortOrderOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UnitsGroup.ResumeLayout(False)
        Me.WarehouseGroup.ResumeLayout(False)
        Me.WarehouseGroup.PerformLayout()
        CType(Me.WarehouseEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MinStartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndArticle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartArticle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SortOrderOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents UnitsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents UnitsOption As CapaUtil.TellaNoEditorOption
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents WarehouseEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndDepartmentSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartDepartmentSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndDepartment As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartDepartment As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EndArticleSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartArticleSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndArticle As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartArticle As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WarehouseLinkedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents WarehouseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OfferTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Private WithEvents LabelFechaInicialMinima As System.Windows.Forms.Label
    Friend WithEvents MinStartDateEditor As CapaUtil.TellaNoEditorFecha
    Private WithEvents Fecha_Final_OfertaLabel As System.Windows.Forms.Label
    Private WithEvents Fecha_Inicial_OfertaLabel As System.Windows.Forms.Label
    Private WithEvents Tipo_Oferta_ActivaLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
