<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlbaranDateLabelForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'ADVERTENCIA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ArticleTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EndSupplierSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.EndSupplierLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.StartSupplierSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.StartSupplierLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.StartDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.EndSupplierNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.StartSupplierNumeric = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EmitLabelsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelDataSet = New Etiquetas.DsDisenyoEtiqueta()
        Me.LabelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ArticleTypeGroup = New System.Windows.Forms.GroupBox()
        Me.LabelTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DesignCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndSupplierNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartSupplierNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.ArticleTypeGroup.SuspendLayout()
        CType(Me.LabelTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(754, 348)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ArticleTypeOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 253)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 76)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OPCIONES"
        '
        'ArticleTypeOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ArticleTypeOption.Appearance = Appearance1
        Me.ArticleTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ArticleTypeOption.BloquearEdicion = False
        Me.ArticleTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ArticleTypeOption.CheckedIndex = 0
        Me.ArticleTypeOption.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Artículos de Venta"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Todos"
        Me.ArticleTypeOption.Items.Add(ValueListItem1)
        Me.ArticleTypeOption.Items.Add(ValueListItem2)
        Me.ArticleTypeOption.ItemSpacingVertical = 10
        Me.ArticleTypeOption.Location = New System.Drawing.Point(6, 20)
        Me.ArticleTypeOption.Name = "TellaNoEditorOption1"
        Me.ArticleTypeOption.Size = New System.Drawing.Size(213, 50)
        Me.ArticleTypeOption.TabIndex = 0
        Me.ArticleTypeOption.Text = "Artículos de Venta"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EndSupplierSearch)
        Me.GroupBox2.Controls.Add(Me.EndSupplierLabel)
        Me.GroupBox2.Controls.Add(Me.StartSupplierSearch)
        Me.GroupBox2.Controls.Add(Me.StartSupplierLabel)
        Me.GroupBox2.Controls.Add(Me.EndDateEditor)
        Me.GroupBox2.Controls.Add(Me.StartDateEditor)
        Me.GroupBox2.Controls.Add(Me.EndSupplierNumeric)
        Me.GroupBox2.Controls.Add(Me.StartSupplierNumeric)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(718, 125)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'EndSupplierSearch
        '
        Me.EndSupplierSearch.CausesValidation = False
        Me.EndSupplierSearch.Cfg01_ControlEnlace = Nothing
        Me.EndSupplierSearch.Cfg02_TablaSQL = Nothing
        Me.EndSupplierSearch.Cfg03_ColumnasSQL = "*"
        Me.EndSupplierSearch.Cfg04_WhereSQL = ""
        Me.EndSupplierSearch.Cfg05_OrderBySQL = ""
        Me.EndSupplierSearch.Cfg06_Enlazado_A_Clave = False
        Me.EndSupplierSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndSupplierSearch.Location = New System.Drawing.Point(249, 55)
        Me.EndSupplierSearch.Name = "ProvFinBuscar"
        Me.EndSupplierSearch.Size = New System.Drawing.Size(30, 20)
        Me.EndSupplierSearch.TabIndex = 400
        Me.EndSupplierSearch.TabStop = False
        Me.EndSupplierSearch.Text = "..."
        Me.EndSupplierSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndSupplierSearch.UseVisualStyleBackColor = True
        '
        'EndSupplierLabel
        '
        Me.EndSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.EndSupplierLabel.cfg02_TablaLectura = Nothing
        Me.EndSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.EndSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.EndSupplierLabel.Location = New System.Drawing.Point(297, 55)
        Me.EndSupplierLabel.Name = "CAProveedorFin"
        Me.EndSupplierLabel.Size = New System.Drawing.Size(404, 20)
        Me.EndSupplierLabel.TabIndex = 399
        Me.EndSupplierLabel.UseMnemonic = False
        '
        'StartSupplierSearch
        '
        Me.StartSupplierSearch.CausesValidation = False
        Me.StartSupplierSearch.Cfg01_ControlEnlace = Nothing
        Me.StartSupplierSearch.Cfg02_TablaSQL = Nothing
        Me.StartSupplierSearch.Cfg03_ColumnasSQL = "*"
        Me.StartSupplierSearch.Cfg04_WhereSQL = ""
        Me.StartSupplierSearch.Cfg05_OrderBySQL = ""
        Me.StartSupplierSearch.Cfg06_Enlazado_A_Clave = False
        Me.StartSupplierSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSupplierSearch.Location = New System.Drawing.Point(249, 25)
        Me.StartSupplierSearch.Name = "ProvIniBuscar"
        Me.StartSupplierSearch.Size = New System.Drawing.Size(30, 20)
        Me.StartSupplierSearch.TabIndex = 398
        Me.StartSupplierSearch.TabStop = False
        Me.StartSupplierSearch.Text = "..."
        Me.StartSupplierSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartSupplierSearch.UseVisualStyleBackColor = True
        '
        'StartSupplierLabel
        '
        Me.StartSupplierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartSupplierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartSupplierLabel.Cfg01_ControlEnlace = Nothing
        Me.StartSupplierLabel.cfg02_TablaLectura = Nothing
        Me.StartSupplierLabel.cfg03_ColumnaLectura = Nothing
        Me.StartSupplierLabel.cfg04_ColumnaMostrar = Nothing
        Me.StartSupplierLabel.Location = New System.Drawing.Point(297, 25)
        Me.StartSupplierLabel.Name = "CAProveedorIni"
        Me.StartSupplierLabel.Size = New System.Drawing.Size(404, 20)
        Me.StartSupplierLabel.TabIndex = 397
        Me.StartSupplierLabel.UseMnemonic = False
        '
        'EndDateEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateEditor.Appearance = Appearance7
        Me.EndDateEditor.DataFilter = FiltroGridFecha1
        Me.EndDateEditor.Location = New System.Drawing.Point(393, 88)
        Me.EndDateEditor.Name = "FechaFin"
        Me.EndDateEditor.Size = New System.Drawing.Size(101, 22)
        Me.EndDateEditor.TabIndex = 7
        '
        'StartDateEditor
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateEditor.Appearance = Appearance8
        Me.StartDateEditor.DataFilter = FiltroGridFecha2
        Me.StartDateEditor.Location = New System.Drawing.Point(141, 88)
        Me.StartDateEditor.Name = "FechaIni"
        Me.StartDateEditor.Size = New System.Drawing.Size(98, 22)
        Me.StartDateEditor.TabIndex = 6
        '
        'EndSupplierNumeric
        '
        Me.EndSupplierNumeric.Location = New System.Drawing.Point(141, 55)
        Me.EndSupplierNumeric.Name = "ProvFin"
        Me.EndSupplierNumeric.Size = New System.Drawing.Size(98, 22)
        Me.EndSupplierNumeric.TabIndex = 5
        Me.EndSupplierNumeric.Value = Nothing
        '
        'StartSupplierNumeric
        '
        Me.StartSupplierNumeric.Location = New System.Drawing.Point(141, 25)
        Me.StartSupplierNumeric.Name = "ProvIni"
        Me.StartSupplierNumeric.Size = New System.Drawing.Size(98, 22)
        Me.StartSupplierNumeric.TabIndex = 4
        Me.StartSupplierNumeric.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(298, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Fecha Final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Fecha Inicial"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Proveedor Final"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Proveedor Inicial"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(23, 74)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(135, 37)
        Me.HelpButton.TabIndex = 5
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 121)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(135, 37)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'EmitLabelsButton
        '
        Me.EmitLabelsButton.Appearance = Appearance9
        Me.EmitLabelsButton.BackColor = System.Drawing.Color.Transparent
        Me.EmitLabelsButton.ConHover = True
        Me.EmitLabelsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EmitLabelsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmitLabelsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.EmitLabelsButton.Image = Nothing
        Me.EmitLabelsButton.Location = New System.Drawing.Point(23, 18)
        Me.EmitLabelsButton.Name = "btnEmitirEtiqueta"
        Me.EmitLabelsButton.PressedAppearance = Appearance9
        Me.EmitLabelsButton.Size = New System.Drawing.Size(135, 46)
        Me.EmitLabelsButton.TabIndex = 3
        Me.EmitLabelsButton.Text = "EMITIR ETIQUETAS"
        Me.EmitLabelsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmitLabelsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'LabelDataSet
        '
        Me.LabelDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelBindingSource
        '
        Me.LabelBindingSource.DataMember = "Etiqueta"
        Me.LabelBindingSource.DataSource = Me.LabelDataSet
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ArticleTypeGroup)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.DesignCombo)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 156)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(544, 91)
        Me.GroupBox6.TabIndex = 103
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ETIQUETA"
        '
        'ArticleTypeGroup
        '
        Me.ArticleTypeGroup.Controls.Add(Me.LabelTypeOption)
        Me.ArticleTypeGroup.Location = New System.Drawing.Point(33, 19)
        Me.ArticleTypeGroup.Name = "GroupBox7"
        Me.ArticleTypeGroup.Size = New System.Drawing.Size(158, 66)
        Me.ArticleTypeGroup.TabIndex = 105
        Me.ArticleTypeGroup.TabStop = False
        Me.ArticleTypeGroup.Text = "Tipo Artículo"
        '
        'LabelTypeOption
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.LabelTypeOption.Appearance = Appearance10
        Me.LabelTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.LabelTypeOption.BloquearEdicion = False
        Me.LabelTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.LabelTypeOption.CheckedIndex = 0
        Me.LabelTypeOption.ItemAppearance = Appearance5
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Artículo General"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Trazabilidad"
        Me.LabelTypeOption.Items.Add(ValueListItem3)
        Me.LabelTypeOption.Items.Add(ValueListItem4)
        Me.LabelTypeOption.ItemSpacingHorizontal = 10
        Me.LabelTypeOption.ItemSpacingVertical = 10
        Me.LabelTypeOption.Location = New System.Drawing.Point(19, 15)
        Me.LabelTypeOption.Name = "TellaNoEditorOptionTipoEtiqueta"
        Me.LabelTypeOption.Size = New System.Drawing.Size(141, 47)
        Me.LabelTypeOption.TabIndex = 2
        Me.LabelTypeOption.Text = "Artículo General"
        Me.LabelTypeOption.TextIndentation = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(214, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Diseño"
        '
        'DesignCombo
        '
        Me.DesignCombo.AutoEdit = False
        Me.DesignCombo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.DesignCombo.DataSource = Me.LabelBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DesignCombo.DisplayLayout.Appearance = Appearance6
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
        Me.DesignCombo.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DesignCombo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DesignCombo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DesignCombo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.DesignCombo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DesignCombo.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.DesignCombo.DisplayLayout.MaxColScrollRegions = 1
        Me.DesignCombo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DesignCombo.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.SystemColors.Highlight
        Appearance15.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DesignCombo.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.DesignCombo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.DesignCombo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DesignCombo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.BorderColor = System.Drawing.Color.Silver
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DesignCombo.DisplayLayout.Override.CellAppearance = Appearance17
        Me.DesignCombo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.DesignCombo.DisplayLayout.Override.CellPadding = 0
        Me.DesignCombo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.DesignCombo.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Left
        Me.DesignCombo.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.DesignCombo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DesignCombo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.DesignCombo.DisplayLayout.Override.RowAppearance = Appearance20
        Me.DesignCombo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.DesignCombo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignCombo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DesignCombo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DesignCombo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance21
        Me.DesignCombo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DesignCombo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DesignCombo.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.DesignCombo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.DesignCombo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DesignCombo.DisplayMember = "Descripcion"
        Me.DesignCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.DesignCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignCombo.Location = New System.Drawing.Point(266, 43)
        Me.DesignCombo.Name = "UltraCombo1"
        Me.DesignCombo.Size = New System.Drawing.Size(245, 22)
        Me.DesignCombo.TabIndex = 103
        Me.DesignCombo.ValueMember = "NombreFichero"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.EmitLabelsButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Location = New System.Drawing.Point(556, 156)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(181, 177)
        Me.Panel1.TabIndex = 401
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Location = New System.Drawing.Point(7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(738, 334)
        Me.Panel2.TabIndex = 402
        '
        'AlbaranDateLabelForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 348)
        Me.Name = "FormEtiFechaAlba"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE ETIQUETAS POR FECHA DE ALBARÁN"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ArticleTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndSupplierNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartSupplierNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ArticleTypeGroup.ResumeLayout(False)
        CType(Me.LabelTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EmitLabelsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndSupplierNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StartSupplierNumeric As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartSupplierSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StartSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents EndSupplierSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents EndSupplierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LabelDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ArticleTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DesignCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
