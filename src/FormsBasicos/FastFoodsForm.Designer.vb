<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FastFoodsForm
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_unitario")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_base")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_adicional")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_articulo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Es_fijo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor_unitario")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_base")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_adicional")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Familias", -1)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Familia_LanmeVel")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.AplicarDtoDelArticulo = New CapaUtil.TellaNoEditorCheck()
        Me.FastFoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFastFoods = New CapaDatos.DsFastFoods()
        Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.BasePrice5Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.BasePrice5Label = New System.Windows.Forms.Label()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.BasePrice4Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.BasePrice4Label = New System.Windows.Forms.Label()
        Me.Unidades_eleccionLabel = New System.Windows.Forms.Label()
        Me.umsk_codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.umsk_base3 = New CapaUtil.TellaNoEditorNumerico()
        Me.ChoiceUnitsEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.BasePrice3Label = New System.Windows.Forms.Label()
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador()
        Me.BasePrice2Editor = New CapaUtil.TellaNoEditorNumerico()
        Me.LimitUnitsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.BasePrice2Label = New System.Windows.Forms.Label()
        Me.Redondear_precioLabel = New System.Windows.Forms.Label()
        Me.umsk_base1 = New CapaUtil.TellaNoEditorNumerico()
        Me.RoundPriceEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.BasePrice1Label = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FixedClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedClearLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedInsertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedRemoveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedAddButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FixedLinesGrid = New CapaUtil.TellaNoGrid()
        Me.FastFoodLinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VariableComponentsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SearchProfileButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ProfileDescriptionLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LblPerfil = New System.Windows.Forms.Label()
        Me.Codigo_Perfil = New CapaUtil.TellaNoEditorNumerico()
        Me.VariableClearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableClearLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableInsertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableRemoveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableAddButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.VariableLinesGrid = New CapaUtil.TellaNoGrid()
        Me.FastFoodTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.DepartmentsPluContainer = New CapaUtil.zContenedorPLUs()
        Me.PlusContainer = New CapaUtil.zContenedorPLUs()
        Me.DepartmentsButton = New System.Windows.Forms.Button()
        Me.FamiliesButton = New System.Windows.Forms.Button()
        Me.SearchByNameButton = New System.Windows.Forms.Button()
        Me.DsFamilias = New CapaDatos_Stocks.DsFamilias()
        Me.FamiliesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FamiliesGrid = New CapaUtil.TellaNoGrid()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.FamilyInsertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FamilyAddButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleInsertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleAddButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticleUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FamilyRemoveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FamilyUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CoDescBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoDescDataSet = New CapaDatosProcesos.DsCoDesc()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.FastFoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFastFoods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasePrice5Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasePrice4Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_base3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoiceUnitsEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasePrice2Editor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umsk_base1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundPriceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.FixedLinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastFoodLinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VariableComponentsTabPage.SuspendLayout()
        CType(Me.Codigo_Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariableLinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FastFoodTabs.SuspendLayout()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CoDescBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoDescDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.FastFoodTabs)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(780, 584)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.FastFoodTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.AplicarDtoDelArticulo)
        Me.UltraTabPageControl1.Controls.Add(Me.DescriptionEditor)
        Me.UltraTabPageControl1.Controls.Add(Me.DescripcionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice5Editor)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice5Label)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice4Editor)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice4Label)
        Me.UltraTabPageControl1.Controls.Add(Me.Unidades_eleccionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.umsk_codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.umsk_base3)
        Me.UltraTabPageControl1.Controls.Add(Me.ChoiceUnitsEditor)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice3Label)
        Me.UltraTabPageControl1.Controls.Add(Me.zbusca_codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice2Editor)
        Me.UltraTabPageControl1.Controls.Add(Me.LimitUnitsCheck)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice2Label)
        Me.UltraTabPageControl1.Controls.Add(Me.Redondear_precioLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.umsk_base1)
        Me.UltraTabPageControl1.Controls.Add(Me.RoundPriceEditor)
        Me.UltraTabPageControl1.Controls.Add(Me.BasePrice1Label)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(576, 217)
        '
        'AplicarDtoDelArticulo
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.AplicarDtoDelArticulo.Appearance = Appearance1
        Me.AplicarDtoDelArticulo.BackColor = System.Drawing.Color.Transparent
        Me.AplicarDtoDelArticulo.BitAsociado = 0
        Me.AplicarDtoDelArticulo.BloquearEdicion = False
        Me.AplicarDtoDelArticulo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AplicarDtoDelArticulo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FastFoodBindingSource, "AplicarDtoDelArticulo", True))
        Me.AplicarDtoDelArticulo.Location = New System.Drawing.Point(299, 165)
        Me.AplicarDtoDelArticulo.Name = "AplicarDtoDelArticulo"
        Me.AplicarDtoDelArticulo.Size = New System.Drawing.Size(235, 35)
        Me.AplicarDtoDelArticulo.TabIndex = 72
        Me.AplicarDtoDelArticulo.Text = "Aplicar Descuentos del Artículo General"
        '
        'FastFoodBindingSource
        '
        Me.FastFoodBindingSource.DataMember = "DefinicionFastFood"
        Me.FastFoodBindingSource.DataSource = Me.DsFastFoods
        '
        'DsFastFoods
        '
        Me.DsFastFoods.DataSetName = "DsFastFoods"
        Me.DsFastFoods.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'utxt_desc
        '
        Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Descripcion", True))
        Me.DescriptionEditor.Location = New System.Drawing.Point(150, 44)
        Me.DescriptionEditor.Name = "utxt_desc"
        Me.DescriptionEditor.Size = New System.Drawing.Size(384, 22)
        Me.DescriptionEditor.TabIndex = 71
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescripcionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(17, 46)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 53
        Me.DescripcionLabel.Text = "Descripción"
        '
        'umsk_base5
        '
        Me.BasePrice5Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Precio_base5", True))
        Me.BasePrice5Editor.Location = New System.Drawing.Point(150, 179)
        Me.BasePrice5Editor.Name = "umsk_base5"
        Me.BasePrice5Editor.Size = New System.Drawing.Size(86, 22)
        Me.BasePrice5Editor.TabIndex = 70
        Me.BasePrice5Editor.Value = 0
        '
        'Precio_base5Label
        '
        Me.BasePrice5Label.AutoSize = True
        Me.BasePrice5Label.BackColor = System.Drawing.Color.Transparent
        Me.BasePrice5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePrice5Label.Location = New System.Drawing.Point(17, 182)
        Me.BasePrice5Label.Name = "Precio_base5Label"
        Me.BasePrice5Label.Size = New System.Drawing.Size(86, 15)
        Me.BasePrice5Label.TabIndex = 69
        Me.BasePrice5Label.Text = "Precio Base 5"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(17, 21)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 51
        Me.CodigoLabel.Text = "Código"
        '
        'umsk_base4
        '
        Me.BasePrice4Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Precio_base4", True))
        Me.BasePrice4Editor.Location = New System.Drawing.Point(150, 152)
        Me.BasePrice4Editor.Name = "umsk_base4"
        Me.BasePrice4Editor.Size = New System.Drawing.Size(86, 22)
        Me.BasePrice4Editor.TabIndex = 68
        Me.BasePrice4Editor.Value = 0
        '
        'Precio_base4Label
        '
        Me.BasePrice4Label.AutoSize = True
        Me.BasePrice4Label.BackColor = System.Drawing.Color.Transparent
        Me.BasePrice4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePrice4Label.Location = New System.Drawing.Point(17, 155)
        Me.BasePrice4Label.Name = "Precio_base4Label"
        Me.BasePrice4Label.Size = New System.Drawing.Size(86, 15)
        Me.BasePrice4Label.TabIndex = 67
        Me.BasePrice4Label.Text = "Precio Base 4"
        '
        'Unidades_eleccionLabel
        '
        Me.Unidades_eleccionLabel.AutoSize = True
        Me.Unidades_eleccionLabel.BackColor = System.Drawing.Color.Transparent
        Me.Unidades_eleccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidades_eleccionLabel.Location = New System.Drawing.Point(296, 77)
        Me.Unidades_eleccionLabel.Name = "Unidades_eleccionLabel"
        Me.Unidades_eleccionLabel.Size = New System.Drawing.Size(128, 15)
        Me.Unidades_eleccionLabel.TabIndex = 55
        Me.Unidades_eleccionLabel.Text = "Unidades de Elección"
        '
        'umsk_codigo
        '
        Me.umsk_codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Codigo", True))
        Me.umsk_codigo.Location = New System.Drawing.Point(150, 17)
        Me.umsk_codigo.Name = "umsk_codigo"
        Me.umsk_codigo.Size = New System.Drawing.Size(64, 22)
        Me.umsk_codigo.TabIndex = 52
        Me.umsk_codigo.Value = 0
        '
        'umsk_base3
        '
        Me.umsk_base3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Precio_base3", True))
        Me.umsk_base3.Location = New System.Drawing.Point(150, 125)
        Me.umsk_base3.Name = "umsk_base3"
        Me.umsk_base3.Size = New System.Drawing.Size(86, 22)
        Me.umsk_base3.TabIndex = 66
        Me.umsk_base3.Value = 0
        '
        'umsk_uds_eleccion
        '
        Me.ChoiceUnitsEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Unidades_eleccion", True))
        Me.ChoiceUnitsEditor.Location = New System.Drawing.Point(429, 74)
        Me.ChoiceUnitsEditor.Name = "umsk_uds_eleccion"
        Me.ChoiceUnitsEditor.Size = New System.Drawing.Size(34, 22)
        Me.ChoiceUnitsEditor.TabIndex = 56
        Me.ChoiceUnitsEditor.Value = 0
        '
        'Precio_base3Label
        '
        Me.BasePrice3Label.AutoSize = True
        Me.BasePrice3Label.BackColor = System.Drawing.Color.Transparent
        Me.BasePrice3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePrice3Label.Location = New System.Drawing.Point(17, 128)
        Me.BasePrice3Label.Name = "Precio_base3Label"
        Me.BasePrice3Label.Size = New System.Drawing.Size(86, 15)
        Me.BasePrice3Label.TabIndex = 65
        Me.BasePrice3Label.Text = "Precio Base 3"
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
        Me.zbusca_codigo.Location = New System.Drawing.Point(220, 17)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(35, 22)
        Me.zbusca_codigo.TabIndex = 50
        Me.zbusca_codigo.TabStop = False
        Me.zbusca_codigo.Text = "..."
        Me.zbusca_codigo.UseVisualStyleBackColor = True
        '
        'umsk_base2
        '
        Me.BasePrice2Editor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Precio_base2", True))
        Me.BasePrice2Editor.Location = New System.Drawing.Point(150, 98)
        Me.BasePrice2Editor.Name = "umsk_base2"
        Me.BasePrice2Editor.Size = New System.Drawing.Size(86, 22)
        Me.BasePrice2Editor.TabIndex = 64
        Me.BasePrice2Editor.Value = 0
        '
        'uchk_limitar
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.LimitUnitsCheck.Appearance = Appearance2
        Me.LimitUnitsCheck.BackColor = System.Drawing.Color.Transparent
        Me.LimitUnitsCheck.BitAsociado = 0
        Me.LimitUnitsCheck.BloquearEdicion = False
        Me.LimitUnitsCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LimitUnitsCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FastFoodBindingSource, "Limitar_unidades", True))
        Me.LimitUnitsCheck.Location = New System.Drawing.Point(299, 101)
        Me.LimitUnitsCheck.Name = "uchk_limitar"
        Me.LimitUnitsCheck.Size = New System.Drawing.Size(144, 20)
        Me.LimitUnitsCheck.TabIndex = 58
        Me.LimitUnitsCheck.Text = "Limitar Unidades"
        '
        'Precio_base2Label
        '
        Me.BasePrice2Label.AutoSize = True
        Me.BasePrice2Label.BackColor = System.Drawing.Color.Transparent
        Me.BasePrice2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePrice2Label.Location = New System.Drawing.Point(17, 101)
        Me.BasePrice2Label.Name = "Precio_base2Label"
        Me.BasePrice2Label.Size = New System.Drawing.Size(86, 15)
        Me.BasePrice2Label.TabIndex = 63
        Me.BasePrice2Label.Text = "Precio Base 2"
        '
        'Redondear_precioLabel
        '
        Me.Redondear_precioLabel.AutoSize = True
        Me.Redondear_precioLabel.BackColor = System.Drawing.Color.Transparent
        Me.Redondear_precioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Redondear_precioLabel.Location = New System.Drawing.Point(296, 131)
        Me.Redondear_precioLabel.Name = "Redondear_precioLabel"
        Me.Redondear_precioLabel.Size = New System.Drawing.Size(109, 15)
        Me.Redondear_precioLabel.TabIndex = 59
        Me.Redondear_precioLabel.Text = "Redondear Precio"
        '
        'umsk_base1
        '
        Me.umsk_base1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Precio_base1", True))
        Me.umsk_base1.Location = New System.Drawing.Point(150, 71)
        Me.umsk_base1.Name = "umsk_base1"
        Me.umsk_base1.Size = New System.Drawing.Size(86, 22)
        Me.umsk_base1.TabIndex = 62
        Me.umsk_base1.Value = 0
        '
        'umsk_redondear
        '
        Me.RoundPriceEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Redondear_precio", True))
        Me.RoundPriceEditor.Location = New System.Drawing.Point(429, 128)
        Me.RoundPriceEditor.Name = "umsk_redondear"
        Me.RoundPriceEditor.Size = New System.Drawing.Size(56, 22)
        Me.RoundPriceEditor.TabIndex = 60
        Me.RoundPriceEditor.Value = 0
        '
        'Precio_base1Label
        '
        Me.BasePrice1Label.AutoSize = True
        Me.BasePrice1Label.BackColor = System.Drawing.Color.Transparent
        Me.BasePrice1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePrice1Label.Location = New System.Drawing.Point(17, 74)
        Me.BasePrice1Label.Name = "Precio_base1Label"
        Me.BasePrice1Label.Size = New System.Drawing.Size(86, 15)
        Me.BasePrice1Label.TabIndex = 61
        Me.BasePrice1Label.Text = "Precio Base 1"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.FixedClearAllButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedClearLineButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedInsertButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedUpButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedRemoveButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedAddButton)
        Me.UltraTabPageControl2.Controls.Add(Me.FixedLinesGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(576, 217)
        '
        'zbtn_borrar_todo_fijos
        '
        Me.FixedClearAllButton.Appearance = Appearance3
        Me.FixedClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedClearAllButton.ConHover = True
        Me.FixedClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FixedClearAllButton.Image = Nothing
        Me.FixedClearAllButton.Location = New System.Drawing.Point(522, 107)
        Me.FixedClearAllButton.Name = "zbtn_borrar_todo_fijos"
        Me.FixedClearAllButton.PressedAppearance = Appearance3
        Me.FixedClearAllButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedClearAllButton.TabIndex = 62
        Me.FixedClearAllButton.Text = "Todo"
        Me.FixedClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'zbtn_borrar_linea_fijos
        '
        Me.FixedClearLineButton.Appearance = Appearance4
        Me.FixedClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedClearLineButton.ConHover = True
        Me.FixedClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FixedClearLineButton.Image = Nothing
        Me.FixedClearLineButton.Location = New System.Drawing.Point(522, 73)
        Me.FixedClearLineButton.Name = "zbtn_borrar_linea_fijos"
        Me.FixedClearLineButton.PressedAppearance = Appearance4
        Me.FixedClearLineButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedClearLineButton.TabIndex = 61
        Me.FixedClearLineButton.Text = "Linea"
        Me.FixedClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'zbtn_ifijos
        '
        Me.FixedInsertButton.Appearance = Appearance5
        Me.FixedInsertButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedInsertButton.ConHover = True
        Me.FixedInsertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedInsertButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedInsertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedInsertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.FixedInsertButton.Image = Nothing
        Me.FixedInsertButton.Location = New System.Drawing.Point(522, 3)
        Me.FixedInsertButton.Name = "zbtn_ifijos"
        Me.FixedInsertButton.PressedAppearance = Appearance5
        Me.FixedInsertButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedInsertButton.TabIndex = 60
        Me.FixedInsertButton.Text = Nothing
        Me.FixedInsertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedInsertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_ufijo
        '
        Me.FixedUpButton.Appearance = Appearance6
        Me.FixedUpButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedUpButton.ConHover = True
        Me.FixedUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FixedUpButton.Image = Nothing
        Me.FixedUpButton.Location = New System.Drawing.Point(522, 181)
        Me.FixedUpButton.Name = "zbtn_ufijo"
        Me.FixedUpButton.PressedAppearance = Appearance6
        Me.FixedUpButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedUpButton.TabIndex = 59
        Me.FixedUpButton.Text = Nothing
        Me.FixedUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'zbtn_sfijo
        '
        Me.FixedRemoveButton.Appearance = Appearance7
        Me.FixedRemoveButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedRemoveButton.ConHover = True
        Me.FixedRemoveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedRemoveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedRemoveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedRemoveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FixedRemoveButton.Image = Nothing
        Me.FixedRemoveButton.Location = New System.Drawing.Point(522, 151)
        Me.FixedRemoveButton.Name = "zbtn_sfijo"
        Me.FixedRemoveButton.PressedAppearance = Appearance7
        Me.FixedRemoveButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedRemoveButton.TabIndex = 58
        Me.FixedRemoveButton.Text = Nothing
        Me.FixedRemoveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedRemoveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_afijos
        '
        Me.FixedAddButton.Appearance = Appearance8
        Me.FixedAddButton.BackColor = System.Drawing.Color.Transparent
        Me.FixedAddButton.ConHover = True
        Me.FixedAddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FixedAddButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FixedAddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedAddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.FixedAddButton.Image = Nothing
        Me.FixedAddButton.Location = New System.Drawing.Point(522, 33)
        Me.FixedAddButton.Name = "zbtn_afijos"
        Me.FixedAddButton.PressedAppearance = Appearance8
        Me.FixedAddButton.Size = New System.Drawing.Size(52, 27)
        Me.FixedAddButton.TabIndex = 57
        Me.FixedAddButton.Text = Nothing
        Me.FixedAddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FixedAddButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ug_lineas_fijas
        '
        Me.FixedLinesGrid.ArribaAbajo = False
        Me.FixedLinesGrid.AsignarLayoutEdicion = True
        Me.FixedLinesGrid.AsignarLayoutLectura = False
        Me.FixedLinesGrid.BloquearEdicion = False
        Me.FixedLinesGrid.DataSource = Me.FastFoodLinesBindingSource
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FixedLinesGrid.DisplayLayout.Appearance = Appearance9
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.FixedLinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.FixedLinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FixedLinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.FixedLinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.FixedLinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.FixedLinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FixedLinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FixedLinesGrid.DisplayLayout.Override.RowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FixedLinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Me.FixedLinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.FixedLinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        ScrollBarLook2.Appearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance18
        Me.FixedLinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.FixedLinesGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FixedLinesGrid.Location = New System.Drawing.Point(0, 0)
        Me.FixedLinesGrid.Name = "ug_lineas_fijas"
        Me.FixedLinesGrid.Size = New System.Drawing.Size(513, 208)
        Me.FixedLinesGrid.TabIndex = 52
        '
        'FK_DefinicionFastFood_Lineas_DefinicionFastFood
        '
        Me.FastFoodLinesBindingSource.DataMember = "FK_DefinicionFastFood_Lineas_DefinicionFastFood"
        Me.FastFoodLinesBindingSource.DataSource = Me.FastFoodBindingSource
        '
        'UltraTabPageControl3
        '
        Me.VariableComponentsTabPage.Controls.Add(Me.SearchProfileButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.ProfileDescriptionLabel)
        Me.VariableComponentsTabPage.Controls.Add(Me.LblPerfil)
        Me.VariableComponentsTabPage.Controls.Add(Me.Codigo_Perfil)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableClearAllButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableClearLineButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableInsertButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableUpButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableRemoveButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableAddButton)
        Me.VariableComponentsTabPage.Controls.Add(Me.VariableLinesGrid)
        Me.VariableComponentsTabPage.Location = New System.Drawing.Point(1, 23)
        Me.VariableComponentsTabPage.Name = "UltraTabPageControl3"
        Me.VariableComponentsTabPage.Size = New System.Drawing.Size(576, 217)
        '
        'BuscarPerfil
        '
        Me.SearchProfileButton.CausesValidation = False
        Me.SearchProfileButton.Cfg01_ControlEnlace = Nothing
        Me.SearchProfileButton.Cfg02_TablaSQL = Nothing
        Me.SearchProfileButton.Cfg03_ColumnasSQL = "*"
        Me.SearchProfileButton.Cfg04_WhereSQL = ""
        Me.SearchProfileButton.Cfg05_OrderBySQL = ""
        Me.SearchProfileButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchProfileButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchProfileButton.Location = New System.Drawing.Point(255, 192)
        Me.SearchProfileButton.Name = "BuscarPerfil"
        Me.SearchProfileButton.Size = New System.Drawing.Size(35, 20)
        Me.SearchProfileButton.TabIndex = 436
        Me.SearchProfileButton.TabStop = False
        Me.SearchProfileButton.Text = "..."
        Me.SearchProfileButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SearchProfileButton.UseVisualStyleBackColor = True
        '
        'LblDescPerfil
        '
        Me.ProfileDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileDescriptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileDescriptionLabel.Location = New System.Drawing.Point(296, 192)
        Me.ProfileDescriptionLabel.Name = "LblDescPerfil"
        Me.ProfileDescriptionLabel.Size = New System.Drawing.Size(277, 20)
        Me.ProfileDescriptionLabel.TabIndex = 435
        Me.ProfileDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileDescriptionLabel.UseMnemonic = False
        '
        'LblPerfil
        '
        Me.LblPerfil.AutoSize = True
        Me.LblPerfil.BackColor = System.Drawing.Color.Transparent
        Me.LblPerfil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerfil.Location = New System.Drawing.Point(7, 195)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(175, 15)
        Me.LblPerfil.TabIndex = 434
        Me.LblPerfil.Text = "Perfil Componentes Variables"
        '
        'Codigo_Perfil
        '
        Me.Codigo_Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FastFoodBindingSource, "Codigo_Perfil", True))
        Me.Codigo_Perfil.Location = New System.Drawing.Point(194, 191)
        Me.Codigo_Perfil.Name = "Codigo_Perfil"
        Me.Codigo_Perfil.Size = New System.Drawing.Size(55, 22)
        Me.Codigo_Perfil.TabIndex = 433
        Me.Codigo_Perfil.Value = Nothing
        '
        'zbtn_borrar_todo_variables
        '
        Me.VariableClearAllButton.Appearance = Appearance19
        Me.VariableClearAllButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableClearAllButton.ConHover = True
        Me.VariableClearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableClearAllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableClearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableClearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.VariableClearAllButton.Image = Nothing
        Me.VariableClearAllButton.Location = New System.Drawing.Point(522, 94)
        Me.VariableClearAllButton.Name = "zbtn_borrar_todo_variables"
        Me.VariableClearAllButton.PressedAppearance = Appearance19
        Me.VariableClearAllButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableClearAllButton.TabIndex = 68
        Me.VariableClearAllButton.Text = "Todo"
        Me.VariableClearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableClearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'zbtn_borrar_linea_variables
        '
        Me.VariableClearLineButton.Appearance = Appearance20
        Me.VariableClearLineButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableClearLineButton.ConHover = True
        Me.VariableClearLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableClearLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableClearLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableClearLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.VariableClearLineButton.Image = Nothing
        Me.VariableClearLineButton.Location = New System.Drawing.Point(522, 64)
        Me.VariableClearLineButton.Name = "zbtn_borrar_linea_variables"
        Me.VariableClearLineButton.PressedAppearance = Appearance20
        Me.VariableClearLineButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableClearLineButton.TabIndex = 67
        Me.VariableClearLineButton.Text = "Linea"
        Me.VariableClearLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableClearLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'zbtn_ivariables
        '
        Me.VariableInsertButton.Appearance = Appearance21
        Me.VariableInsertButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableInsertButton.ConHover = True
        Me.VariableInsertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableInsertButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableInsertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableInsertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.VariableInsertButton.Image = Nothing
        Me.VariableInsertButton.Location = New System.Drawing.Point(522, 3)
        Me.VariableInsertButton.Name = "zbtn_ivariables"
        Me.VariableInsertButton.PressedAppearance = Appearance21
        Me.VariableInsertButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableInsertButton.TabIndex = 66
        Me.VariableInsertButton.Text = Nothing
        Me.VariableInsertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableInsertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_uvariables
        '
        Me.VariableUpButton.Appearance = Appearance22
        Me.VariableUpButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableUpButton.ConHover = True
        Me.VariableUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.VariableUpButton.Image = Nothing
        Me.VariableUpButton.Location = New System.Drawing.Point(522, 157)
        Me.VariableUpButton.Name = "zbtn_uvariables"
        Me.VariableUpButton.PressedAppearance = Appearance22
        Me.VariableUpButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableUpButton.TabIndex = 65
        Me.VariableUpButton.Text = Nothing
        Me.VariableUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'zbtn_svariables
        '
        Me.VariableRemoveButton.Appearance = Appearance23
        Me.VariableRemoveButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableRemoveButton.ConHover = True
        Me.VariableRemoveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableRemoveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableRemoveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableRemoveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.VariableRemoveButton.Image = Nothing
        Me.VariableRemoveButton.Location = New System.Drawing.Point(522, 127)
        Me.VariableRemoveButton.Name = "zbtn_svariables"
        Me.VariableRemoveButton.PressedAppearance = Appearance23
        Me.VariableRemoveButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableRemoveButton.TabIndex = 64
        Me.VariableRemoveButton.Text = Nothing
        Me.VariableRemoveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableRemoveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_avariables
        '
        Me.VariableAddButton.Appearance = Appearance24
        Me.VariableAddButton.BackColor = System.Drawing.Color.Transparent
        Me.VariableAddButton.ConHover = True
        Me.VariableAddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.VariableAddButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.VariableAddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableAddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.VariableAddButton.Image = Nothing
        Me.VariableAddButton.Location = New System.Drawing.Point(522, 33)
        Me.VariableAddButton.Name = "zbtn_avariables"
        Me.VariableAddButton.PressedAppearance = Appearance24
        Me.VariableAddButton.Size = New System.Drawing.Size(52, 27)
        Me.VariableAddButton.TabIndex = 63
        Me.VariableAddButton.Text = Nothing
        Me.VariableAddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VariableAddButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ug_lineas_variables
        '
        Me.VariableLinesGrid.ArribaAbajo = False
        Me.VariableLinesGrid.AsignarLayoutEdicion = True
        Me.VariableLinesGrid.AsignarLayoutLectura = False
        Me.VariableLinesGrid.BloquearEdicion = False
        Me.VariableLinesGrid.DataSource = Me.FastFoodLinesBindingSource
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VariableLinesGrid.DisplayLayout.Appearance = Appearance25
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn10.Header.VisiblePosition = 2
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn13.Header.VisiblePosition = 5
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.VariableLinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.VariableLinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.VariableLinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.VariableLinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.VariableLinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance27
        Me.VariableLinesGrid.DisplayLayout.Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.FixOrder
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.VariableLinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.VariableLinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.VariableLinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VariableLinesGrid.DisplayLayout.Override.RowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VariableLinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance31
        Me.VariableLinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.VariableLinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        ScrollBarLook4.Appearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance34
        Me.VariableLinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.VariableLinesGrid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariableLinesGrid.Location = New System.Drawing.Point(0, 0)
        Me.VariableLinesGrid.Name = "ug_lineas_variables"
        Me.VariableLinesGrid.Size = New System.Drawing.Size(513, 185)
        Me.VariableLinesGrid.TabIndex = 53
        '
        'utb_fastfood
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Me.FastFoodTabs.ActiveTabAppearance = Appearance35
        Me.FastFoodTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance36.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance36.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance36.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance36.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.FastFoodTabs.Appearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.FastFoodTabs.ClientAreaAppearance = Appearance37
        Me.FastFoodTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.FastFoodTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.FastFoodTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.FastFoodTabs.Controls.Add(Me.VariableComponentsTabPage)
        Me.FastFoodTabs.Location = New System.Drawing.Point(8, 44)
        Me.FastFoodTabs.Name = "utb_fastfood"
        Me.FastFoodTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.FastFoodTabs.Size = New System.Drawing.Size(580, 243)
        Me.FastFoodTabs.TabIndex = 50
        UltraTab1.Key = "Datos_generales"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos generales"
        UltraTab2.Key = "Componentes_fijos"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Componentes fijos"
        UltraTab3.Key = "Componentes_variables"
        UltraTab3.TabPage = Me.VariableComponentsTabPage
        UltraTab3.Text = "Componentes variables"
        Me.FastFoodTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.FastFoodTabs.TabStop = False
        Me.FastFoodTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GdiPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(576, 217)
        '
        'zcont_dep
        '
        Me.DepartmentsPluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DepartmentsPluContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.BorderRadius = 0
        Me.DepartmentsPluContainer.BorderSize = 1
        Me.DepartmentsPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentsPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.ColorDegradadoPLUs = False
        Me.DepartmentsPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.ImagenPluHeight = 56
        Me.DepartmentsPluContainer.ImagenPluWidth = 56
        Me.DepartmentsPluContainer.Location = New System.Drawing.Point(6, 6)
        Me.DepartmentsPluContainer.MargenHor = 5
        Me.DepartmentsPluContainer.MargenVer = 5
        Me.DepartmentsPluContainer.Multipagina = True
        Me.DepartmentsPluContainer.Name = "zcont_dep"
        Me.DepartmentsPluContainer.Pagina = 0
        Me.DepartmentsPluContainer.PlusConSubtitulo = False
        Me.DepartmentsPluContainer.SeparacionMinimaHor = 3
        Me.DepartmentsPluContainer.SeparacionMinimaVer = 3
        Me.DepartmentsPluContainer.Size = New System.Drawing.Size(213, 237)
        Me.DepartmentsPluContainer.TabIndex = 0
        Me.DepartmentsPluContainer.TabStop = False
        Me.DepartmentsPluContainer.TamanyoBordePLUs = 1
        Me.DepartmentsPluContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentsPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.DepartmentsPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'zcont_plus
        '
        Me.PlusContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlusContainer.BorderColor = System.Drawing.Color.Black
        Me.PlusContainer.BorderRadius = 0
        Me.PlusContainer.BorderSize = 1
        Me.PlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PlusContainer.ColorDegradadoPLUs = False
        Me.PlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PlusContainer.ImagenPluHeight = 56
        Me.PlusContainer.ImagenPluWidth = 56
        Me.PlusContainer.Location = New System.Drawing.Point(225, 6)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "zcont_plus"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(524, 237)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.Text = "ZContenedorPLUs2"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Fila
        '
        'btn_departamentos
        '
        Me.DepartmentsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentsButton.Location = New System.Drawing.Point(5, 247)
        Me.DepartmentsButton.Name = "btn_departamentos"
        Me.DepartmentsButton.Size = New System.Drawing.Size(240, 30)
        Me.DepartmentsButton.TabIndex = 54
        Me.DepartmentsButton.Text = "Departamentos"
        Me.DepartmentsButton.UseVisualStyleBackColor = True
        '
        'btn_familias
        '
        Me.FamiliesButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliesButton.Location = New System.Drawing.Point(257, 247)
        Me.FamiliesButton.Name = "btn_familias"
        Me.FamiliesButton.Size = New System.Drawing.Size(240, 30)
        Me.FamiliesButton.TabIndex = 55
        Me.FamiliesButton.Text = "Familias"
        Me.FamiliesButton.UseVisualStyleBackColor = True
        '
        'btn_buscar
        '
        Me.SearchByNameButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchByNameButton.Location = New System.Drawing.Point(510, 247)
        Me.SearchByNameButton.Name = "btn_buscar"
        Me.SearchByNameButton.Size = New System.Drawing.Size(240, 30)
        Me.SearchByNameButton.TabIndex = 56
        Me.SearchByNameButton.Text = "Buscar x Nombre"
        Me.SearchByNameButton.UseVisualStyleBackColor = True
        '
        'DsFamilias
        '
        Me.DsFamilias.DataSetName = "DsFamilias"
        Me.DsFamilias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FamiliesBindingSource
        '
        Me.FamiliesBindingSource.DataMember = "Familias"
        Me.FamiliesBindingSource.DataSource = Me.DsFamilias
        '
        'ug_familias
        '
        Me.FamiliesGrid.ArribaAbajo = False
        Me.FamiliesGrid.AsignarLayoutEdicion = False
        Me.FamiliesGrid.AsignarLayoutLectura = False
        Me.FamiliesGrid.BloquearEdicion = False
        Me.FamiliesGrid.DataSource = Me.FamiliesBindingSource
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.FamiliesGrid.DisplayLayout.Appearance = Appearance38
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn17.Header.VisiblePosition = 2
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        Me.FamiliesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.FamiliesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FamiliesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.FontData.BoldAsString = "True"
        Me.FamiliesGrid.DisplayLayout.Override.HeaderAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.Maroon
        Appearance40.ForeColor = System.Drawing.Color.White
        Me.FamiliesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance40
        Me.FamiliesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.FamiliesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.FamiliesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.FamiliesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamiliesGrid.Location = New System.Drawing.Point(6, 7)
        Me.FamiliesGrid.Name = "ug_familias"
        Me.FamiliesGrid.Size = New System.Drawing.Size(213, 236)
        Me.FamiliesGrid.TabIndex = 58
        '
        'ZCalculadora1
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(591, 46)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(182, 239)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'ug_articulos
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = False
        Me.ArticlesGrid.AsignarLayoutLectura = True
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.CoDescBindingSource
        Me.ArticlesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Me.ArticlesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance41.BackColor = System.Drawing.Color.Lavender
        Appearance41.BackColor2 = System.Drawing.Color.SlateGray
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.FontData.BoldAsString = "True"
        Appearance41.FontData.Name = "Arial"
        Appearance41.FontData.SizeInPoints = 9.0!
        Appearance41.ForeColor = System.Drawing.Color.Black
        Appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.ArticlesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance42.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.Lavender
        Appearance43.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.Lavender
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance44
        Me.ArticlesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance45.BackColor = System.Drawing.Color.SlateGray
        Appearance45.FontData.BoldAsString = "True"
        Appearance45.FontData.Name = "Arial"
        Appearance45.FontData.SizeInPoints = 9.0!
        Appearance45.ForeColor = System.Drawing.Color.White
        Me.ArticlesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance45
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(266, 7)
        Me.ArticlesGrid.Name = "ug_articulos"
        Me.ArticlesGrid.Size = New System.Drawing.Size(442, 236)
        Me.ArticlesGrid.TabIndex = 76
        '
        'zbtn_if
        '
        Me.FamilyInsertButton.Appearance = Appearance46
        Me.FamilyInsertButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyInsertButton.ConHover = True
        Me.FamilyInsertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FamilyInsertButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FamilyInsertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyInsertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.FamilyInsertButton.Image = Nothing
        Me.FamilyInsertButton.Location = New System.Drawing.Point(225, 7)
        Me.FamilyInsertButton.Name = "zbtn_if"
        Me.FamilyInsertButton.PressedAppearance = Appearance46
        Me.FamilyInsertButton.Size = New System.Drawing.Size(35, 35)
        Me.FamilyInsertButton.TabIndex = 79
        Me.FamilyInsertButton.Text = Nothing
        Me.FamilyInsertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FamilyInsertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_af
        '
        Me.FamilyAddButton.Appearance = Appearance47
        Me.FamilyAddButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyAddButton.ConHover = True
        Me.FamilyAddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FamilyAddButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FamilyAddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyAddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.FamilyAddButton.Image = Nothing
        Me.FamilyAddButton.Location = New System.Drawing.Point(225, 48)
        Me.FamilyAddButton.Name = "zbtn_af"
        Me.FamilyAddButton.PressedAppearance = Appearance47
        Me.FamilyAddButton.Size = New System.Drawing.Size(35, 35)
        Me.FamilyAddButton.TabIndex = 80
        Me.FamilyAddButton.Text = Nothing
        Me.FamilyAddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FamilyAddButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_ia
        '
        Me.ArticleInsertButton.Appearance = Appearance48
        Me.ArticleInsertButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleInsertButton.ConHover = True
        Me.ArticleInsertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArticleInsertButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArticleInsertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleInsertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ArticleInsertButton.Image = Nothing
        Me.ArticleInsertButton.Location = New System.Drawing.Point(714, 7)
        Me.ArticleInsertButton.Name = "zbtn_ia"
        Me.ArticleInsertButton.PressedAppearance = Appearance48
        Me.ArticleInsertButton.Size = New System.Drawing.Size(35, 35)
        Me.ArticleInsertButton.TabIndex = 81
        Me.ArticleInsertButton.Text = Nothing
        Me.ArticleInsertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleInsertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_aa
        '
        Me.ArticleAddButton.Appearance = Appearance49
        Me.ArticleAddButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleAddButton.ConHover = True
        Me.ArticleAddButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArticleAddButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArticleAddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleAddButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Insertar
        Me.ArticleAddButton.Image = Nothing
        Me.ArticleAddButton.Location = New System.Drawing.Point(714, 48)
        Me.ArticleAddButton.Name = "zbtn_aa"
        Me.ArticleAddButton.PressedAppearance = Appearance49
        Me.ArticleAddButton.Size = New System.Drawing.Size(35, 35)
        Me.ArticleAddButton.TabIndex = 82
        Me.ArticleAddButton.Text = Nothing
        Me.ArticleAddButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleAddButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_da
        '
        Me.ArticleDownButton.Appearance = Appearance50
        Me.ArticleDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleDownButton.ConHover = True
        Me.ArticleDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArticleDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArticleDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ArticleDownButton.Image = Nothing
        Me.ArticleDownButton.Location = New System.Drawing.Point(714, 167)
        Me.ArticleDownButton.Name = "zbtn_da"
        Me.ArticleDownButton.PressedAppearance = Appearance50
        Me.ArticleDownButton.Size = New System.Drawing.Size(35, 35)
        Me.ArticleDownButton.TabIndex = 83
        Me.ArticleDownButton.Text = Nothing
        Me.ArticleDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_ua
        '
        Me.ArticleUpButton.Appearance = Appearance51
        Me.ArticleUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ArticleUpButton.ConHover = True
        Me.ArticleUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ArticleUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ArticleUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ArticleUpButton.Image = Nothing
        Me.ArticleUpButton.Location = New System.Drawing.Point(714, 208)
        Me.ArticleUpButton.Name = "zbtn_ua"
        Me.ArticleUpButton.PressedAppearance = Appearance51
        Me.ArticleUpButton.Size = New System.Drawing.Size(35, 35)
        Me.ArticleUpButton.TabIndex = 84
        Me.ArticleUpButton.Text = Nothing
        Me.ArticleUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ArticleUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'zbtn_sf
        '
        Me.FamilyRemoveButton.Appearance = Appearance52
        Me.FamilyRemoveButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyRemoveButton.ConHover = True
        Me.FamilyRemoveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FamilyRemoveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FamilyRemoveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyRemoveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.FamilyRemoveButton.Image = Nothing
        Me.FamilyRemoveButton.Location = New System.Drawing.Point(225, 167)
        Me.FamilyRemoveButton.Name = "zbtn_sf"
        Me.FamilyRemoveButton.PressedAppearance = Appearance52
        Me.FamilyRemoveButton.Size = New System.Drawing.Size(35, 35)
        Me.FamilyRemoveButton.TabIndex = 85
        Me.FamilyRemoveButton.Text = Nothing
        Me.FamilyRemoveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FamilyRemoveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'zbtn_uf
        '
        Me.FamilyUpButton.Appearance = Appearance53
        Me.FamilyUpButton.BackColor = System.Drawing.Color.Transparent
        Me.FamilyUpButton.ConHover = True
        Me.FamilyUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FamilyUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.FamilyUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FamilyUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FamilyUpButton.Image = Nothing
        Me.FamilyUpButton.Location = New System.Drawing.Point(225, 208)
        Me.FamilyUpButton.Name = "zbtn_uf"
        Me.FamilyUpButton.PressedAppearance = Appearance53
        Me.FamilyUpButton.Size = New System.Drawing.Size(35, 35)
        Me.FamilyUpButton.TabIndex = 86
        Me.FamilyUpButton.Text = Nothing
        Me.FamilyUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FamilyUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PlusContainer)
        Me.Panel1.Controls.Add(Me.DepartmentsButton)
        Me.Panel1.Controls.Add(Me.FamiliesButton)
        Me.Panel1.Controls.Add(Me.SearchByNameButton)
        Me.Panel1.Controls.Add(Me.FamilyInsertButton)
        Me.Panel1.Controls.Add(Me.FamilyAddButton)
        Me.Panel1.Controls.Add(Me.FamilyRemoveButton)
        Me.Panel1.Controls.Add(Me.FamilyUpButton)
        Me.Panel1.Controls.Add(Me.ArticleInsertButton)
        Me.Panel1.Controls.Add(Me.ArticleAddButton)
        Me.Panel1.Controls.Add(Me.ArticleDownButton)
        Me.Panel1.Controls.Add(Me.ArticleUpButton)
        Me.Panel1.Controls.Add(Me.ArticlesGrid)
        Me.Panel1.Controls.Add(Me.DepartmentsPluContainer)
        Me.Panel1.Controls.Add(Me.FamiliesGrid)
        Me.Panel1.Location = New System.Drawing.Point(12, 293)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(757, 284)
        Me.Panel1.TabIndex = 88
        '
        'DtCoDesc
        '
        Me.CoDescBindingSource.DataMember = "DtCoDesc"
        Me.CoDescBindingSource.DataSource = Me.CoDescDataSet
        '
        'DsCoDesc
        '
        Me.CoDescDataSet.DataSetName = "DsCoDesc"
        Me.CoDescDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormFastFoods
        '
        Me.ClientSize = New System.Drawing.Size(780, 584)
        Me.Name = "FormFastFoods"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.FastFoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFastFoods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasePrice5Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasePrice4Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_base3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoiceUnitsEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasePrice2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umsk_base1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundPriceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.FixedLinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastFoodLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VariableComponentsTabPage.ResumeLayout(False)
        Me.VariableComponentsTabPage.PerformLayout()
        CType(Me.Codigo_Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariableLinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastFoodTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FastFoodTabs.ResumeLayout(False)
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.CoDescBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoDescDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsFastFoods As CapaDatos.DsFastFoods
    Friend WithEvents FastFoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FastFoodLinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FastFoodTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents zbusca_codigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents VariableComponentsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents DepartmentsPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsButton As System.Windows.Forms.Button
    Friend WithEvents FamiliesButton As System.Windows.Forms.Button
    Friend WithEvents SearchByNameButton As System.Windows.Forms.Button
    Friend WithEvents DsFamilias As CapaDatos_Stocks.DsFamilias
    Friend WithEvents FamiliesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FamiliesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BasePrice5Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents umsk_codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BasePrice4Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents umsk_base3 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ChoiceUnitsEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BasePrice2Editor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LimitUnitsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents umsk_base1 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoundPriceEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents FixedLinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents VariableLinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CoDescDataSet As CapaDatosProcesos.DsCoDesc
    Friend WithEvents CoDescBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents FamilyInsertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FamilyAddButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleInsertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleAddButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ArticleUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FamilyRemoveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FamilyUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedInsertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedRemoveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedAddButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixedClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableClearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableClearLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableInsertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableRemoveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents VariableAddButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents DescripcionLabel As System.Windows.Forms.Label
    Private WithEvents BasePrice5Label As System.Windows.Forms.Label
    Private WithEvents CodigoLabel As System.Windows.Forms.Label
    Private WithEvents BasePrice4Label As System.Windows.Forms.Label
    Private WithEvents Unidades_eleccionLabel As System.Windows.Forms.Label
    Private WithEvents BasePrice3Label As System.Windows.Forms.Label
    Private WithEvents BasePrice2Label As System.Windows.Forms.Label
    Private WithEvents Redondear_precioLabel As System.Windows.Forms.Label
    Private WithEvents BasePrice1Label As System.Windows.Forms.Label
    Friend WithEvents AplicarDtoDelArticulo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SearchProfileButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ProfileDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblPerfil As System.Windows.Forms.Label
    Friend WithEvents Codigo_Perfil As CapaUtil.TellaNoEditorNumerico
End Class
