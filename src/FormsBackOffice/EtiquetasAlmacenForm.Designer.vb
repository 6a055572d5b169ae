<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EtiquetasAlmacenForm
  Inherits CapaUtil.FormBaseVisual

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
    Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
    Me.GroupBox5 = New System.Windows.Forms.GroupBox
    Me.OrderByOption = New CapaUtil.TellaNoEditorOption
    Me.GroupBoxUnits = New System.Windows.Forms.GroupBox
    Me.UnitsOption = New CapaUtil.TellaNoEditorOption
    Me.HelpButton = New CapaRecursos.BotonNaranja
    Me.ExitButton = New CapaRecursos.BotonNaranja
    Me.EmitButton = New CapaRecursos.BotonNaranja
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.WarehouseLookup = New CapaUtil.TellaNoLabelAsociado
    Me.AlmaBuscar = New CapaUtil.TellaNoBotonBuscador
    Me.WarehouseNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.WarehouseLabel = New System.Windows.Forms.Label
    Me.SubfamilyEndSearch = New CapaUtil.TellaNoBotonBuscador
    Me.SubfamilyStartSearch = New CapaUtil.TellaNoBotonBuscador
    Me.FamilyEndSearch = New CapaUtil.TellaNoBotonBuscador
    Me.FamilyStartSearch = New CapaUtil.TellaNoBotonBuscador
    Me.SubfamilyEndNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.SubfamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.FamilyEndNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.FamilyStartNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.SubfamilyEndLabel = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.FamilyEndLabel = New System.Windows.Forms.Label
    Me.FamilyStartLabel = New System.Windows.Forms.Label
    Me.DepartmentEndSearch = New CapaUtil.TellaNoBotonBuscador
    Me.DepartmentStartSearch = New CapaUtil.TellaNoBotonBuscador
    Me.DepartmentEndNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.DepartmentStartNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.ArticleEndSearch = New CapaUtil.TellaNoBotonBuscador
    Me.ArticleStartSearch = New CapaUtil.TellaNoBotonBuscador
    Me.ArticleEndNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.ArticleStartNumeric = New CapaUtil.TellaNoEditorNumerico
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.LabelCombo = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LabelDesignData = New Etiquetas.DsDisenyoEtiqueta
    Me.GroupBoxFilterArticles = New System.Windows.Forms.GroupBox
    Me.ArticleFilterOption = New CapaUtil.TellaNoEditorOption
    Me.GroupBox6 = New System.Windows.Forms.GroupBox
    Me.GroupBoxArticleType = New System.Windows.Forms.GroupBox
    Me.ArticleTypeOption = New CapaUtil.TellaNoEditorOption
    Me.Label11 = New System.Windows.Forms.Label
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.Panel2 = New System.Windows.Forms.Panel
    Me.PanelPpal.SuspendLayout()
    Me.GroupBox5.SuspendLayout()
    CType(Me.OrderByOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxUnits.SuspendLayout()
    CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    CType(Me.WarehouseNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DepartmentEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DepartmentStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticleEndNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelCombo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LabelDesignData, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxFilterArticles.SuspendLayout()
    CType(Me.ArticleFilterOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox6.SuspendLayout()
    Me.GroupBoxArticleType.SuspendLayout()
    CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.Panel2)
    Me.PanelPpal.Size = New System.Drawing.Size(829, 414)
    '
    'GroupBox5
    '
    Me.GroupBox5.Controls.Add(Me.OrderByOption)
    Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox5.Location = New System.Drawing.Point(335, 290)
    Me.GroupBox5.Name = "GroupBox5"
    Me.GroupBox5.Size = New System.Drawing.Size(274, 101)
    Me.GroupBox5.TabIndex = 101
    Me.GroupBox5.TabStop = False
    Me.GroupBox5.Text = "ORDENACIÓN DE LAS ETIQUETAS"
    '
    'OrderByOption
    '
    Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
    Me.OrderByOption.Appearance = Appearance1
    Me.OrderByOption.BackColor = System.Drawing.Color.Transparent
    Me.OrderByOption.BloquearEdicion = False
    Me.OrderByOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.OrderByOption.CheckedIndex = 0
    Me.OrderByOption.ItemAppearance = Appearance2
    ValueListItem1.DataValue = 1
    ValueListItem1.DisplayText = "Por Artículo"
    ValueListItem2.DataValue = 2
    ValueListItem2.DisplayText = "Por Departamento de Venta"
    ValueListItem3.DataValue = 3
    ValueListItem3.DisplayText = "Por Familia"
    Me.OrderByOption.Items.Add(ValueListItem1)
    Me.OrderByOption.Items.Add(ValueListItem2)
    Me.OrderByOption.Items.Add(ValueListItem3)
    Me.OrderByOption.ItemSpacingVertical = 10
    Me.OrderByOption.Location = New System.Drawing.Point(41, 23)
    Me.OrderByOption.Name = "TellaNoEditorOption3"
    Me.OrderByOption.Size = New System.Drawing.Size(192, 72)
    Me.OrderByOption.TabIndex = 0
    Me.OrderByOption.Text = "Por Artículo"
    '
    'GroupBoxUnits
    '
    Me.GroupBoxUnits.Controls.Add(Me.UnitsOption)
    Me.GroupBoxUnits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxUnits.Location = New System.Drawing.Point(167, 290)
    Me.GroupBoxUnits.Name = "GroupBoxUnidades"
    Me.GroupBoxUnits.Size = New System.Drawing.Size(162, 101)
    Me.GroupBoxUnits.TabIndex = 100
    Me.GroupBoxUnits.TabStop = False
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
    ValueListItem4.DataValue = 1
    ValueListItem4.DisplayText = "Una Unidad"
    ValueListItem5.DataValue = 2
    ValueListItem5.DisplayText = "Unidades Existentes"
    Me.UnitsOption.Items.Add(ValueListItem4)
    Me.UnitsOption.Items.Add(ValueListItem5)
    Me.UnitsOption.ItemSpacingVertical = 10
    Me.UnitsOption.Location = New System.Drawing.Point(6, 27)
    Me.UnitsOption.Name = "TellaNoEditorOptionUnidades"
    Me.UnitsOption.Size = New System.Drawing.Size(150, 56)
    Me.UnitsOption.TabIndex = 0
    Me.UnitsOption.Text = "Una Unidad"
    '
    'HelpButton
    '
    Me.HelpButton.BackColor = System.Drawing.Color.Transparent
    Me.HelpButton.ConHover = True
    Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
    Me.HelpButton.Image = Nothing
    Me.HelpButton.Location = New System.Drawing.Point(25, 83)
    Me.HelpButton.Name = "btnAyuda"
    Me.HelpButton.Size = New System.Drawing.Size(157, 40)
    Me.HelpButton.TabIndex = 5
    Me.HelpButton.Text = "AYUDA"
    Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ExitButton
    '
    Me.ExitButton.BackColor = System.Drawing.Color.Transparent
    Me.ExitButton.ConHover = True
    Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
    Me.ExitButton.Image = Nothing
    Me.ExitButton.Location = New System.Drawing.Point(25, 140)
    Me.ExitButton.Name = "btnSalir"
    Me.ExitButton.Size = New System.Drawing.Size(157, 40)
    Me.ExitButton.TabIndex = 4
    Me.ExitButton.Text = "SALIR"
    Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'EmitButton
    '
    Me.EmitButton.BackColor = System.Drawing.Color.Transparent
    Me.EmitButton.ConHover = True
    Me.EmitButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.EmitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EmitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
    Me.EmitButton.Image = Nothing
    Me.EmitButton.Location = New System.Drawing.Point(25, 16)
    Me.EmitButton.Name = "btnEmitirEtiquetas"
    Me.EmitButton.Size = New System.Drawing.Size(157, 52)
    Me.EmitButton.TabIndex = 3
    Me.EmitButton.Text = "EMITIR ETIQUETAS"
    Me.EmitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.WarehouseLookup)
    Me.GroupBox2.Controls.Add(Me.AlmaBuscar)
    Me.GroupBox2.Controls.Add(Me.WarehouseNumeric)
    Me.GroupBox2.Controls.Add(Me.WarehouseLabel)
    Me.GroupBox2.Controls.Add(Me.SubfamilyEndSearch)
    Me.GroupBox2.Controls.Add(Me.SubfamilyStartSearch)
    Me.GroupBox2.Controls.Add(Me.FamilyEndSearch)
    Me.GroupBox2.Controls.Add(Me.FamilyStartSearch)
    Me.GroupBox2.Controls.Add(Me.SubfamilyEndNumeric)
    Me.GroupBox2.Controls.Add(Me.SubfamilyStartNumeric)
    Me.GroupBox2.Controls.Add(Me.FamilyEndNumeric)
    Me.GroupBox2.Controls.Add(Me.FamilyStartNumeric)
    Me.GroupBox2.Controls.Add(Me.SubfamilyEndLabel)
    Me.GroupBox2.Controls.Add(Me.Label8)
    Me.GroupBox2.Controls.Add(Me.FamilyEndLabel)
    Me.GroupBox2.Controls.Add(Me.FamilyStartLabel)
    Me.GroupBox2.Controls.Add(Me.DepartmentEndSearch)
    Me.GroupBox2.Controls.Add(Me.DepartmentStartSearch)
    Me.GroupBox2.Controls.Add(Me.DepartmentEndNumeric)
    Me.GroupBox2.Controls.Add(Me.DepartmentStartNumeric)
    Me.GroupBox2.Controls.Add(Me.ArticleEndSearch)
    Me.GroupBox2.Controls.Add(Me.ArticleStartSearch)
    Me.GroupBox2.Controls.Add(Me.ArticleEndNumeric)
    Me.GroupBox2.Controls.Add(Me.ArticleStartNumeric)
    Me.GroupBox2.Controls.Add(Me.Label5)
    Me.GroupBox2.Controls.Add(Me.Label4)
    Me.GroupBox2.Controls.Add(Me.Label3)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(805, 193)
    Me.GroupBox2.TabIndex = 96
    Me.GroupBox2.TabStop = False
    '
    'WarehouseLookup
    '
    Me.WarehouseLookup.BackColor = System.Drawing.Color.WhiteSmoke
    Me.WarehouseLookup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.WarehouseLookup.Cfg01_ControlEnlace = Nothing
    Me.WarehouseLookup.cfg02_TablaLectura = Nothing
    Me.WarehouseLookup.cfg03_ColumnaLectura = Nothing
    Me.WarehouseLookup.cfg04_ColumnaMostrar = Nothing
    Me.WarehouseLookup.Location = New System.Drawing.Point(328, 20)
    Me.WarehouseLookup.Name = "CAAlma"
    Me.WarehouseLookup.Size = New System.Drawing.Size(383, 21)
    Me.WarehouseLookup.TabIndex = 420
    Me.WarehouseLookup.UseMnemonic = False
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
    Me.AlmaBuscar.Location = New System.Drawing.Point(275, 20)
    Me.AlmaBuscar.Name = "AlmaBuscar"
    Me.AlmaBuscar.Size = New System.Drawing.Size(35, 22)
    Me.AlmaBuscar.TabIndex = 419
    Me.AlmaBuscar.TabStop = False
    Me.AlmaBuscar.Text = "..."
    Me.AlmaBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.AlmaBuscar.UseVisualStyleBackColor = True
    '
    'WarehouseNumeric
    '
    Me.WarehouseNumeric.Location = New System.Drawing.Point(175, 20)
    Me.WarehouseNumeric.Name = "Alma"
    Me.WarehouseNumeric.Size = New System.Drawing.Size(93, 21)
    Me.WarehouseNumeric.TabIndex = 0
    Me.WarehouseNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'WarehouseLabel
    '
    Me.WarehouseLabel.AutoSize = True
    Me.WarehouseLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.WarehouseLabel.Location = New System.Drawing.Point(21, 24)
    Me.WarehouseLabel.Name = "Label10"
    Me.WarehouseLabel.Size = New System.Drawing.Size(99, 15)
    Me.WarehouseLabel.TabIndex = 417
    Me.WarehouseLabel.Text = "Código Almacén"
    '
    'SubfamilyEndSearch
    '
    Me.SubfamilyEndSearch.CausesValidation = False
    Me.SubfamilyEndSearch.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyEndSearch.Cfg02_TablaSQL = Nothing
    Me.SubfamilyEndSearch.Cfg03_ColumnasSQL = "*"
    Me.SubfamilyEndSearch.Cfg04_WhereSQL = ""
    Me.SubfamilyEndSearch.Cfg05_OrderBySQL = ""
    Me.SubfamilyEndSearch.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilyEndSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyEndSearch.Location = New System.Drawing.Point(677, 149)
    Me.SubfamilyEndSearch.Name = "SubfamFinBuscar"
    Me.SubfamilyEndSearch.Size = New System.Drawing.Size(35, 22)
    Me.SubfamilyEndSearch.TabIndex = 416
    Me.SubfamilyEndSearch.TabStop = False
    Me.SubfamilyEndSearch.Text = "..."
    Me.SubfamilyEndSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilyEndSearch.UseVisualStyleBackColor = True
    '
    'SubfamilyStartSearch
    '
    Me.SubfamilyStartSearch.CausesValidation = False
    Me.SubfamilyStartSearch.Cfg01_ControlEnlace = Nothing
    Me.SubfamilyStartSearch.Cfg02_TablaSQL = Nothing
    Me.SubfamilyStartSearch.Cfg03_ColumnasSQL = "*"
    Me.SubfamilyStartSearch.Cfg04_WhereSQL = ""
    Me.SubfamilyStartSearch.Cfg05_OrderBySQL = ""
    Me.SubfamilyStartSearch.Cfg06_Enlazado_A_Clave = False
    Me.SubfamilyStartSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyStartSearch.Location = New System.Drawing.Point(677, 117)
    Me.SubfamilyStartSearch.Name = "SubfamIniBuscar"
    Me.SubfamilyStartSearch.Size = New System.Drawing.Size(35, 22)
    Me.SubfamilyStartSearch.TabIndex = 415
    Me.SubfamilyStartSearch.TabStop = False
    Me.SubfamilyStartSearch.Text = "..."
    Me.SubfamilyStartSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.SubfamilyStartSearch.UseVisualStyleBackColor = True
    '
    'FamilyEndSearch
    '
    Me.FamilyEndSearch.CausesValidation = False
    Me.FamilyEndSearch.Cfg01_ControlEnlace = Nothing
    Me.FamilyEndSearch.Cfg02_TablaSQL = Nothing
    Me.FamilyEndSearch.Cfg03_ColumnasSQL = "*"
    Me.FamilyEndSearch.Cfg04_WhereSQL = ""
    Me.FamilyEndSearch.Cfg05_OrderBySQL = ""
    Me.FamilyEndSearch.Cfg06_Enlazado_A_Clave = False
    Me.FamilyEndSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyEndSearch.Location = New System.Drawing.Point(677, 82)
    Me.FamilyEndSearch.Name = "FamFinBuscar"
    Me.FamilyEndSearch.Size = New System.Drawing.Size(35, 22)
    Me.FamilyEndSearch.TabIndex = 414
    Me.FamilyEndSearch.TabStop = False
    Me.FamilyEndSearch.Text = "..."
    Me.FamilyEndSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilyEndSearch.UseVisualStyleBackColor = True
    '
    'FamilyStartSearch
    '
    Me.FamilyStartSearch.CausesValidation = False
    Me.FamilyStartSearch.Cfg01_ControlEnlace = Nothing
    Me.FamilyStartSearch.Cfg02_TablaSQL = Nothing
    Me.FamilyStartSearch.Cfg03_ColumnasSQL = "*"
    Me.FamilyStartSearch.Cfg04_WhereSQL = ""
    Me.FamilyStartSearch.Cfg05_OrderBySQL = ""
    Me.FamilyStartSearch.Cfg06_Enlazado_A_Clave = False
    Me.FamilyStartSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyStartSearch.Location = New System.Drawing.Point(677, 50)
    Me.FamilyStartSearch.Name = "FamIniBuscar"
    Me.FamilyStartSearch.Size = New System.Drawing.Size(35, 22)
    Me.FamilyStartSearch.TabIndex = 413
    Me.FamilyStartSearch.TabStop = False
    Me.FamilyStartSearch.Text = "..."
    Me.FamilyStartSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FamilyStartSearch.UseVisualStyleBackColor = True
    '
    'SubfamilyEndNumeric
    '
    Me.SubfamilyEndNumeric.Location = New System.Drawing.Point(602, 149)
    Me.SubfamilyEndNumeric.Name = "SubfamFin"
    Me.SubfamilyEndNumeric.Size = New System.Drawing.Size(68, 21)
    Me.SubfamilyEndNumeric.TabIndex = 412
    Me.SubfamilyEndNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'SubfamilyStartNumeric
    '
    Me.SubfamilyStartNumeric.Location = New System.Drawing.Point(602, 117)
    Me.SubfamilyStartNumeric.Name = "SubfamIni"
    Me.SubfamilyStartNumeric.Size = New System.Drawing.Size(68, 21)
    Me.SubfamilyStartNumeric.TabIndex = 411
    Me.SubfamilyStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'FamilyEndNumeric
    '
    Me.FamilyEndNumeric.Location = New System.Drawing.Point(602, 82)
    Me.FamilyEndNumeric.Name = "FamFin"
    Me.FamilyEndNumeric.Size = New System.Drawing.Size(68, 21)
    Me.FamilyEndNumeric.TabIndex = 410
    Me.FamilyEndNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'FamilyStartNumeric
    '
    Me.FamilyStartNumeric.Location = New System.Drawing.Point(602, 50)
    Me.FamilyStartNumeric.Name = "FamIni"
    Me.FamilyStartNumeric.Size = New System.Drawing.Size(68, 21)
    Me.FamilyStartNumeric.TabIndex = 409
    Me.FamilyStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'SubfamilyEndLabel
    '
    Me.SubfamilyEndLabel.AutoSize = True
    Me.SubfamilyEndLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SubfamilyEndLabel.Location = New System.Drawing.Point(460, 152)
    Me.SubfamilyEndLabel.Name = "Label9"
    Me.SubfamilyEndLabel.Size = New System.Drawing.Size(96, 15)
    Me.SubfamilyEndLabel.TabIndex = 408
    Me.SubfamilyEndLabel.Text = "Subfamilia Final"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(460, 121)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(103, 15)
    Me.Label8.TabIndex = 407
    Me.Label8.Text = "Subfamilia Inicial"
    '
    'FamilyEndLabel
    '
    Me.FamilyEndLabel.AutoSize = True
    Me.FamilyEndLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyEndLabel.Location = New System.Drawing.Point(460, 85)
    Me.FamilyEndLabel.Name = "Label7"
    Me.FamilyEndLabel.Size = New System.Drawing.Size(76, 15)
    Me.FamilyEndLabel.TabIndex = 406
    Me.FamilyEndLabel.Text = "Familia Final"
    '
    'FamilyStartLabel
    '
    Me.FamilyStartLabel.AutoSize = True
    Me.FamilyStartLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FamilyStartLabel.Location = New System.Drawing.Point(460, 53)
    Me.FamilyStartLabel.Name = "Label6"
    Me.FamilyStartLabel.Size = New System.Drawing.Size(83, 15)
    Me.FamilyStartLabel.TabIndex = 405
    Me.FamilyStartLabel.Text = "Familia Inicial"
    '
    'DepartmentEndSearch
    '
    Me.DepartmentEndSearch.CausesValidation = False
    Me.DepartmentEndSearch.Cfg01_ControlEnlace = Nothing
    Me.DepartmentEndSearch.Cfg02_TablaSQL = Nothing
    Me.DepartmentEndSearch.Cfg03_ColumnasSQL = "*"
    Me.DepartmentEndSearch.Cfg04_WhereSQL = ""
    Me.DepartmentEndSearch.Cfg05_OrderBySQL = ""
    Me.DepartmentEndSearch.Cfg06_Enlazado_A_Clave = False
    Me.DepartmentEndSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DepartmentEndSearch.Location = New System.Drawing.Point(254, 149)
    Me.DepartmentEndSearch.Name = "DeptoFinBuscar"
    Me.DepartmentEndSearch.Size = New System.Drawing.Size(35, 22)
    Me.DepartmentEndSearch.TabIndex = 404
    Me.DepartmentEndSearch.TabStop = False
    Me.DepartmentEndSearch.Text = "..."
    Me.DepartmentEndSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DepartmentEndSearch.UseVisualStyleBackColor = True
    '
    'DepartmentStartSearch
    '
    Me.DepartmentStartSearch.CausesValidation = False
    Me.DepartmentStartSearch.Cfg01_ControlEnlace = Nothing
    Me.DepartmentStartSearch.Cfg02_TablaSQL = Nothing
    Me.DepartmentStartSearch.Cfg03_ColumnasSQL = "*"
    Me.DepartmentStartSearch.Cfg04_WhereSQL = ""
    Me.DepartmentStartSearch.Cfg05_OrderBySQL = ""
    Me.DepartmentStartSearch.Cfg06_Enlazado_A_Clave = False
    Me.DepartmentStartSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DepartmentStartSearch.Location = New System.Drawing.Point(254, 114)
    Me.DepartmentStartSearch.Name = "DeptoIniBuscar"
    Me.DepartmentStartSearch.Size = New System.Drawing.Size(35, 22)
    Me.DepartmentStartSearch.TabIndex = 403
    Me.DepartmentStartSearch.TabStop = False
    Me.DepartmentStartSearch.Text = "..."
    Me.DepartmentStartSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.DepartmentStartSearch.UseVisualStyleBackColor = True
    '
    'DepartmentEndNumeric
    '
    Me.DepartmentEndNumeric.Location = New System.Drawing.Point(175, 149)
    Me.DepartmentEndNumeric.Name = "DeptoFin"
    Me.DepartmentEndNumeric.Size = New System.Drawing.Size(68, 21)
    Me.DepartmentEndNumeric.TabIndex = 402
    Me.DepartmentEndNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'DepartmentStartNumeric
    '
    Me.DepartmentStartNumeric.Location = New System.Drawing.Point(175, 114)
    Me.DepartmentStartNumeric.Name = "DeptoIni"
    Me.DepartmentStartNumeric.Size = New System.Drawing.Size(68, 21)
    Me.DepartmentStartNumeric.TabIndex = 401
    Me.DepartmentStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'ArticleEndSearch
    '
    Me.ArticleEndSearch.CausesValidation = False
    Me.ArticleEndSearch.Cfg01_ControlEnlace = Nothing
    Me.ArticleEndSearch.Cfg02_TablaSQL = Nothing
    Me.ArticleEndSearch.Cfg03_ColumnasSQL = "*"
    Me.ArticleEndSearch.Cfg04_WhereSQL = ""
    Me.ArticleEndSearch.Cfg05_OrderBySQL = ""
    Me.ArticleEndSearch.Cfg06_Enlazado_A_Clave = False
    Me.ArticleEndSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleEndSearch.Location = New System.Drawing.Point(365, 82)
    Me.ArticleEndSearch.Name = "ArtFinBuscar"
    Me.ArticleEndSearch.Size = New System.Drawing.Size(35, 22)
    Me.ArticleEndSearch.TabIndex = 400
    Me.ArticleEndSearch.TabStop = False
    Me.ArticleEndSearch.Text = "..."
    Me.ArticleEndSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleEndSearch.UseVisualStyleBackColor = True
    '
    'ArticleStartSearch
    '
    Me.ArticleStartSearch.CausesValidation = False
    Me.ArticleStartSearch.Cfg01_ControlEnlace = Nothing
    Me.ArticleStartSearch.Cfg02_TablaSQL = Nothing
    Me.ArticleStartSearch.Cfg03_ColumnasSQL = "*"
    Me.ArticleStartSearch.Cfg04_WhereSQL = ""
    Me.ArticleStartSearch.Cfg05_OrderBySQL = ""
    Me.ArticleStartSearch.Cfg06_Enlazado_A_Clave = False
    Me.ArticleStartSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticleStartSearch.Location = New System.Drawing.Point(365, 50)
    Me.ArticleStartSearch.Name = "ArtIniBuscar"
    Me.ArticleStartSearch.Size = New System.Drawing.Size(35, 22)
    Me.ArticleStartSearch.TabIndex = 398
    Me.ArticleStartSearch.TabStop = False
    Me.ArticleStartSearch.Text = "..."
    Me.ArticleStartSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticleStartSearch.UseVisualStyleBackColor = True
    '
    'ArticleEndNumeric
    '
    Me.ArticleEndNumeric.Location = New System.Drawing.Point(175, 82)
    Me.ArticleEndNumeric.Name = "ArtFin"
    Me.ArticleEndNumeric.Size = New System.Drawing.Size(183, 21)
    Me.ArticleEndNumeric.TabIndex = 5
    Me.ArticleEndNumeric.Value = Nothing
    '
    'ArticleStartNumeric
    '
    Me.ArticleStartNumeric.Location = New System.Drawing.Point(175, 50)
    Me.ArticleStartNumeric.Name = "ArtIni"
    Me.ArticleStartNumeric.Size = New System.Drawing.Size(183, 21)
    Me.ArticleStartNumeric.TabIndex = 4
    Me.ArticleStartNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(21, 152)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(117, 15)
    Me.Label5.TabIndex = 3
    Me.Label5.Text = "Departamento Final"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(21, 121)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(124, 15)
    Me.Label4.TabIndex = 2
    Me.Label4.Text = "Departamento Inicial"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(21, 88)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(80, 15)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "Artículo Final"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(21, 53)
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
    Appearance5.BackColor = System.Drawing.SystemColors.Window
    Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.LabelCombo.DisplayLayout.Appearance = Appearance5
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
    Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance6.BorderColor = System.Drawing.SystemColors.Window
    Me.LabelCombo.DisplayLayout.GroupByBox.Appearance = Appearance6
    Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
    Me.LabelCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
    Me.LabelCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance8.BackColor2 = System.Drawing.SystemColors.Control
    Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
    Me.LabelCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
    Me.LabelCombo.DisplayLayout.MaxColScrollRegions = 1
    Me.LabelCombo.DisplayLayout.MaxRowScrollRegions = 1
    Appearance9.BackColor = System.Drawing.SystemColors.Window
    Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LabelCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance9
    Appearance10.BackColor = System.Drawing.SystemColors.Highlight
    Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.LabelCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance10
    Me.LabelCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.LabelCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
    Me.LabelCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
    Me.LabelCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.LabelCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance11.BackColor = System.Drawing.SystemColors.Window
    Me.LabelCombo.DisplayLayout.Override.CardAreaAppearance = Appearance11
    Appearance12.BorderColor = System.Drawing.Color.Silver
    Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.LabelCombo.DisplayLayout.Override.CellAppearance = Appearance12
    Me.LabelCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.LabelCombo.DisplayLayout.Override.CellPadding = 0
    Me.LabelCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    Appearance13.BackColor = System.Drawing.SystemColors.Control
    Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance13.BorderColor = System.Drawing.SystemColors.Window
    Me.LabelCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance13
    Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
    Me.LabelCombo.DisplayLayout.Override.HeaderAppearance = Appearance14
    Me.LabelCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.LabelCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance15.BackColor = System.Drawing.SystemColors.Window
    Appearance15.BorderColor = System.Drawing.Color.Silver
    Me.LabelCombo.DisplayLayout.Override.RowAppearance = Appearance15
    Me.LabelCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
    Me.LabelCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.LabelCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
    Me.LabelCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
    Me.LabelCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
    Me.LabelCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.LabelCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.LabelCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
    Me.LabelCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    Me.LabelCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.LabelCombo.DisplayMember = "Descripcion"
    Me.LabelCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
    Me.LabelCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelCombo.Location = New System.Drawing.Point(348, 37)
    Me.LabelCombo.Name = "UltraCombo1"
    Me.LabelCombo.Size = New System.Drawing.Size(245, 22)
    Me.LabelCombo.TabIndex = 103
    Me.LabelCombo.ValueMember = "NombreFichero"
    '
    'LabelBindingSource
    '
    Me.LabelBindingSource.DataMember = "Etiqueta"
    Me.LabelBindingSource.DataSource = Me.LabelDesignData
    '
    'LabelDesignData
    '
    Me.LabelDesignData.DataSetName = "DsDisenyoEtiqueta"
    Me.LabelDesignData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GroupBoxFilterArticles
    '
    Me.GroupBoxFilterArticles.Controls.Add(Me.ArticleFilterOption)
    Me.GroupBoxFilterArticles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxFilterArticles.Location = New System.Drawing.Point(6, 289)
    Me.GroupBoxFilterArticles.Name = "GroupBoxFiltroArticuos"
    Me.GroupBoxFilterArticles.Size = New System.Drawing.Size(155, 102)
    Me.GroupBoxFilterArticles.TabIndex = 97
    Me.GroupBoxFilterArticles.TabStop = False
    Me.GroupBoxFilterArticles.Text = "OPCIONES"
    '
    'ArticleFilterOption
    '
    Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
    Me.ArticleFilterOption.Appearance = Appearance17
    Me.ArticleFilterOption.BackColor = System.Drawing.Color.Transparent
    Me.ArticleFilterOption.BloquearEdicion = False
    Me.ArticleFilterOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.ArticleFilterOption.CheckedIndex = 0
    Me.ArticleFilterOption.ItemAppearance = Appearance18
    ValueListItem6.DataValue = 1
    ValueListItem6.DisplayText = "Artículos de Venta"
    ValueListItem7.DataValue = 2
    ValueListItem7.DisplayText = "Todos"
    Me.ArticleFilterOption.Items.Add(ValueListItem6)
    Me.ArticleFilterOption.Items.Add(ValueListItem7)
    Me.ArticleFilterOption.ItemSpacingVertical = 10
    Me.ArticleFilterOption.Location = New System.Drawing.Point(10, 29)
    Me.ArticleFilterOption.Name = "TellaNoEditorOption1"
    Me.ArticleFilterOption.Size = New System.Drawing.Size(134, 55)
    Me.ArticleFilterOption.TabIndex = 0
    Me.ArticleFilterOption.Text = "Artículos de Venta"
    '
    'GroupBox6
    '
    Me.GroupBox6.Controls.Add(Me.GroupBoxArticleType)
    Me.GroupBox6.Controls.Add(Me.Label11)
    Me.GroupBox6.Controls.Add(Me.LabelCombo)
    Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox6.Location = New System.Drawing.Point(6, 205)
    Me.GroupBox6.Name = "GroupBox6"
    Me.GroupBox6.Size = New System.Drawing.Size(603, 78)
    Me.GroupBox6.TabIndex = 102
    Me.GroupBox6.TabStop = False
    Me.GroupBox6.Text = "ETIQUETA"
    '
    'GroupBoxArticleType
    '
    Me.GroupBoxArticleType.Controls.Add(Me.ArticleTypeOption)
    Me.GroupBoxArticleType.Location = New System.Drawing.Point(14, 20)
    Me.GroupBoxArticleType.Name = "GroupBoxTipoArticulos"
    Me.GroupBoxArticleType.Size = New System.Drawing.Size(275, 43)
    Me.GroupBoxArticleType.TabIndex = 105
    Me.GroupBoxArticleType.TabStop = False
    Me.GroupBoxArticleType.Text = "Tipo de Artículo"
    '
    'ArticleTypeOption
    '
    Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
    Me.ArticleTypeOption.Appearance = Appearance19
    Me.ArticleTypeOption.BackColor = System.Drawing.Color.Transparent
    Me.ArticleTypeOption.BloquearEdicion = False
    Me.ArticleTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    Me.ArticleTypeOption.CheckedIndex = 0
    Me.ArticleTypeOption.ItemAppearance = Appearance20
    ValueListItem8.DataValue = 1
    ValueListItem8.DisplayText = "Artículo General"
    ValueListItem9.DataValue = 2
    ValueListItem9.DisplayText = "Trazabilidad"
    Me.ArticleTypeOption.Items.Add(ValueListItem8)
    Me.ArticleTypeOption.Items.Add(ValueListItem9)
    Me.ArticleTypeOption.ItemSpacingHorizontal = 10
    Me.ArticleTypeOption.ItemSpacingVertical = 10
    Me.ArticleTypeOption.Location = New System.Drawing.Point(19, 15)
    Me.ArticleTypeOption.Name = "TellaNoEditorOptionTipoEtiqueta"
    Me.ArticleTypeOption.Size = New System.Drawing.Size(250, 24)
    Me.ArticleTypeOption.TabIndex = 2
    Me.ArticleTypeOption.Text = "Artículo General"
    Me.ArticleTypeOption.TextIndentation = 2
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.Location = New System.Drawing.Point(296, 41)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(46, 15)
    Me.Label11.TabIndex = 104
    Me.Label11.Text = "Diseño"
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.Panel1.Controls.Add(Me.HelpButton)
    Me.Panel1.Controls.Add(Me.EmitButton)
    Me.Panel1.Controls.Add(Me.ExitButton)
    Me.Panel1.Location = New System.Drawing.Point(611, 205)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(207, 196)
    Me.Panel1.TabIndex = 421
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.White
    Me.Panel2.Controls.Add(Me.GroupBox2)
    Me.Panel2.Controls.Add(Me.Panel1)
    Me.Panel2.Controls.Add(Me.GroupBox6)
    Me.Panel2.Controls.Add(Me.GroupBox5)
    Me.Panel2.Controls.Add(Me.GroupBoxFilterArticles)
    Me.Panel2.Controls.Add(Me.GroupBoxUnits)
    Me.Panel2.Location = New System.Drawing.Point(5, 6)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(818, 401)
    Me.Panel2.TabIndex = 422
    '
    'FormEtiAlmacen
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(829, 414)
    Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "FormEtiAlmacen"
    Me.ShowInTaskbar = False
    Me.Text = "EMISIÓN DE ETIQUETAS DE ARTÍCULOS POR ALMACÉN"
    Me.PanelPpal.ResumeLayout(False)
    Me.GroupBox5.ResumeLayout(False)
    CType(Me.OrderByOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxUnits.ResumeLayout(False)
    CType(Me.UnitsOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    CType(Me.WarehouseNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubfamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.FamilyStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DepartmentEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DepartmentStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticleEndNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticleStartNumeric, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelCombo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LabelDesignData, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxFilterArticles.ResumeLayout(False)
    CType(Me.ArticleFilterOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox6.ResumeLayout(False)
    Me.GroupBox6.PerformLayout()
    Me.GroupBoxArticleType.ResumeLayout(False)
    CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
  Friend WithEvents OrderByOption As CapaUtil.TellaNoEditorOption
  Friend WithEvents GroupBoxUnits As System.Windows.Forms.GroupBox
  Friend WithEvents UnitsOption As CapaUtil.TellaNoEditorOption
  Friend Shadows WithEvents HelpButton As CapaRecursos.BotonNaranja
  Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
  Friend WithEvents EmitButton As CapaRecursos.BotonNaranja
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents AlmaBuscar As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents WarehouseNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents WarehouseLabel As System.Windows.Forms.Label
  Friend WithEvents SubfamilyEndSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents SubfamilyStartSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents FamilyEndSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents FamilyStartSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents SubfamilyEndNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents SubfamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents FamilyEndNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents FamilyStartNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents SubfamilyEndLabel As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents FamilyEndLabel As System.Windows.Forms.Label
  Friend WithEvents FamilyStartLabel As System.Windows.Forms.Label
  Friend WithEvents DepartmentEndSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents DepartmentStartSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents DepartmentEndNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents DepartmentStartNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents ArticleEndSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents ArticleStartSearch As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents ArticleEndNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents ArticleStartNumeric As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents GroupBoxFilterArticles As System.Windows.Forms.GroupBox
  Friend WithEvents ArticleFilterOption As CapaUtil.TellaNoEditorOption
  Friend WithEvents WarehouseLookup As CapaUtil.TellaNoLabelAsociado
  Friend WithEvents LabelDesignData As Etiquetas.DsDisenyoEtiqueta
  Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LabelCombo As Infragistics.Win.UltraWinGrid.UltraCombo
  Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
  Friend WithEvents ArticleTypeOption As CapaUtil.TellaNoEditorOption
  Friend WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents GroupBoxArticleType As System.Windows.Forms.GroupBox
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
