<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalonesForm
    Inherits CapaUtil.zFormBase

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Feliz")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook13 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_Turno")
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook15 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Precio_Turno")
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook16 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nivel")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook17 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook18 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Obligatorio_EntrarComensales = New CapaUtil.TellaNoEditorCheck
        Me.SalonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalonesDataSet = New CapaDatos.DsSalones
        Me.LblRecargo = New System.Windows.Forms.Label
        Me.Recargo = New CapaUtil.TellaNoEditorNumerico
        Me.Pedir_Comensales = New CapaUtil.TellaNoEditorOption
        Me.SalonesTipoPrecioGrid = New CapaUtil.TellaNoGrid
        Me.SalonesTipoPrecioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SalonesPlusAperturaGrid = New CapaUtil.TellaNoGrid
        Me.PlusAperturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlusComensalesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SalonesAperturaPaxGrid = New CapaUtil.TellaNoGrid
        Me.AperturaPaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NivelesPlatosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Visualizacion_Por_Niveles = New CapaUtil.TellaNoEditorCheck
        Me.NivelesGrid = New CapaUtil.TellaNoGrid
        Me.NivelesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RangoMesasTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBoxListaMesas = New System.Windows.Forms.GroupBox
        Me.ListaMesasGrid = New CapaUtil.TellaNoGrid
        Me.RangoMesasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Mesa_Inicial = New CapaUtil.TellaNoEditorNumerico
        Me.LblMesa_Inicial = New System.Windows.Forms.Label
        Me.Mesa_Final = New CapaUtil.TellaNoEditorNumerico
        Me.LblMesaFinal = New System.Windows.Forms.Label
        Me.Usar_Solo_Mesas_Rango = New CapaUtil.TellaNoEditorCheck
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelDatosGenOpciones = New System.Windows.Forms.Panel
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SalonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recargo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pedir_Comensales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonesTipoPrecioGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonesTipoPrecioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SalonesPlusAperturaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlusAperturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlusComensalesTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SalonesAperturaPaxGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AperturaPaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NivelesPlatosTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NivelesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NivelesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RangoMesasTabPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBoxListaMesas.SuspendLayout()
        CType(Me.ListaMesasGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RangoMesasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Mesa_Inicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mesa_Final, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDatosGenOpciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(774, 563)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(746, 402)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PanelDatosGenOpciones)
        Me.GroupBox1.Controls.Add(Me.SalonesTipoPrecioGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(720, 323)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Obligatorio_EntrarComensales
        '
        Appearance59.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance59.FontData.BoldAsString = "True"
        Appearance59.FontData.Name = "Arial"
        Appearance59.FontData.SizeInPoints = 9.0!
        Me.Obligatorio_EntrarComensales.Appearance = Appearance59
        Me.Obligatorio_EntrarComensales.BackColor = System.Drawing.Color.Transparent
        Me.Obligatorio_EntrarComensales.BitAsociado = 0
        Me.Obligatorio_EntrarComensales.BloquearEdicion = False
        Me.Obligatorio_EntrarComensales.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SalonesBindingSource, "Obligatorio_EntrarComensales", True))
        Me.Obligatorio_EntrarComensales.Location = New System.Drawing.Point(377, 74)
        Me.Obligatorio_EntrarComensales.Name = "Obligatorio_EntrarComensales"
        Me.Obligatorio_EntrarComensales.Size = New System.Drawing.Size(215, 20)
        Me.Obligatorio_EntrarComensales.TabIndex = 10
        Me.Obligatorio_EntrarComensales.Text = "Obligatorio introducir Cubiertos"
        '
        'SalonesBindingSource
        '
        Me.SalonesBindingSource.DataMember = "Salones"
        Me.SalonesBindingSource.DataSource = Me.SalonesDataSet
        '
        'SalonesDataSet
        '
        Me.SalonesDataSet.DataSetName = "DsSalones"
        Me.SalonesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblRecargo
        '
        Me.LblRecargo.AutoSize = True
        Me.LblRecargo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRecargo.Location = New System.Drawing.Point(4, 45)
        Me.LblRecargo.Name = "LblRecargo"
        Me.LblRecargo.Size = New System.Drawing.Size(67, 15)
        Me.LblRecargo.TabIndex = 8
        Me.LblRecargo.Text = "% Recargo"
        '
        'Recargo
        '
        Me.Recargo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Recargo", True))
        Me.Recargo.Location = New System.Drawing.Point(101, 40)
        Me.Recargo.Name = "Recargo"
        Me.Recargo.Size = New System.Drawing.Size(54, 22)
        Me.Recargo.TabIndex = 9
        Me.Recargo.Value = 0
        '
        'Pedir_Comensales
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Pedir_Comensales.Appearance = Appearance60
        Me.Pedir_Comensales.BackColor = System.Drawing.Color.Transparent
        Me.Pedir_Comensales.BloquearEdicion = False
        Me.Pedir_Comensales.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Pedir_Comensales.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Pedir_Comensales", True))
        Me.Pedir_Comensales.ItemAppearance = Appearance61
        Appearance62.FontData.BoldAsString = "True"
        Appearance62.FontData.Name = "Arial"
        Appearance62.FontData.SizeInPoints = 9.0!
        ValueListItem10.Appearance = Appearance62
        ValueListItem10.DataValue = 1
        ValueListItem10.DisplayText = "Pedir Comensales"
        Appearance63.FontData.BoldAsString = "True"
        Appearance63.FontData.Name = "Arial"
        Appearance63.FontData.SizeInPoints = 9.0!
        ValueListItem11.Appearance = Appearance63
        ValueListItem11.DataValue = 2
        ValueListItem11.DisplayText = "No Pedir Comensales"
        Appearance64.FontData.BoldAsString = "True"
        Appearance64.FontData.Name = "Arial"
        Appearance64.FontData.SizeInPoints = 9.0!
        ValueListItem12.Appearance = Appearance64
        ValueListItem12.DataValue = 3
        ValueListItem12.DisplayText = "Igual que en TPV"
        Me.Pedir_Comensales.Items.Add(ValueListItem10)
        Me.Pedir_Comensales.Items.Add(ValueListItem11)
        Me.Pedir_Comensales.Items.Add(ValueListItem12)
        Me.Pedir_Comensales.ItemSpacingVertical = 2
        Me.Pedir_Comensales.Location = New System.Drawing.Point(377, 10)
        Me.Pedir_Comensales.Name = "Pedir_Comensales"
        Me.Pedir_Comensales.Size = New System.Drawing.Size(215, 52)
        Me.Pedir_Comensales.TabIndex = 8
        Me.Pedir_Comensales.TextIndentation = 2
        '
        'SalonesTipoPrecioGrid
        '
        Me.SalonesTipoPrecioGrid.ArribaAbajo = False
        Me.SalonesTipoPrecioGrid.AsignarLayoutEdicion = True
        Me.SalonesTipoPrecioGrid.AsignarLayoutLectura = False
        Me.SalonesTipoPrecioGrid.BloquearEdicion = False
        Me.SalonesTipoPrecioGrid.DataSource = Me.SalonesTipoPrecioBindingSource
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesTipoPrecioGrid.DisplayLayout.Appearance = Appearance67
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.SalonesTipoPrecioGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.SalonesTipoPrecioGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SalonesTipoPrecioGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance52.ForeColor = System.Drawing.Color.Black
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Appearance58.BackColor = System.Drawing.Color.White
        Appearance58.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.FixedRowAppearance = Appearance58
        Appearance65.BackColor = System.Drawing.Color.White
        Appearance65.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance65.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.HeaderAppearance = Appearance65
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance71
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.RowAppearance = Appearance70
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesTipoPrecioGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance68
        Appearance127.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook13.Appearance = Appearance127
        Appearance128.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook13.ThumbAppearance = Appearance128
        Appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook13.TrackAppearance = Appearance129
        Me.SalonesTipoPrecioGrid.DisplayLayout.ScrollBarLook = ScrollBarLook13
        Me.SalonesTipoPrecioGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesTipoPrecioGrid.Location = New System.Drawing.Point(51, 129)
        Me.SalonesTipoPrecioGrid.Name = "SalonesTipoPrecio"
        Me.SalonesTipoPrecioGrid.Size = New System.Drawing.Size(613, 165)
        Me.SalonesTipoPrecioGrid.TabIndex = 7
        '
        'SalonesTipoPrecioBindingSource
        '
        Me.SalonesTipoPrecioBindingSource.DataMember = "FK_SalonesTipoPrecio_Salones"
        Me.SalonesTipoPrecioBindingSource.DataSource = Me.SalonesBindingSource
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(746, 402)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.SalonesPlusAperturaGrid)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(706, 295)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Artículos fijos en apertura de mesa"
        '
        'SalonesPlusAperturaGrid
        '
        Me.SalonesPlusAperturaGrid.ArribaAbajo = False
        Me.SalonesPlusAperturaGrid.AsignarLayoutEdicion = True
        Me.SalonesPlusAperturaGrid.AsignarLayoutLectura = False
        Me.SalonesPlusAperturaGrid.BloquearEdicion = False
        Me.SalonesPlusAperturaGrid.DataSource = Me.PlusAperturaBindingSource
        Appearance130.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesPlusAperturaGrid.DisplayLayout.Appearance = Appearance130
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.SalonesPlusAperturaGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.SalonesPlusAperturaGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SalonesPlusAperturaGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance131.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance131.ForeColor = System.Drawing.Color.Black
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance131
        Appearance156.BackColor = System.Drawing.Color.White
        Appearance156.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.FixedRowAppearance = Appearance156
        Appearance157.BackColor = System.Drawing.Color.White
        Appearance157.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance157.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance157.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.HeaderAppearance = Appearance157
        Appearance158.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance158
        Appearance159.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.RowAppearance = Appearance159
        Appearance160.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesPlusAperturaGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance160
        Appearance163.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook15.Appearance = Appearance163
        Appearance164.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook15.ThumbAppearance = Appearance164
        Appearance165.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook15.TrackAppearance = Appearance165
        Me.SalonesPlusAperturaGrid.DisplayLayout.ScrollBarLook = ScrollBarLook15
        Me.SalonesPlusAperturaGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesPlusAperturaGrid.Location = New System.Drawing.Point(25, 36)
        Me.SalonesPlusAperturaGrid.Name = "SalonesPlusApertura"
        Me.SalonesPlusAperturaGrid.Size = New System.Drawing.Size(660, 230)
        Me.SalonesPlusAperturaGrid.TabIndex = 0
        '
        'PlusAperturaBindingSource
        '
        Me.PlusAperturaBindingSource.DataMember = "FK_SalonesPlusApertura_Salones"
        Me.PlusAperturaBindingSource.DataSource = Me.SalonesBindingSource
        '
        'UltraTabPageControl3
        '
        Me.PlusComensalesTabPage.Controls.Add(Me.GroupBox3)
        Me.PlusComensalesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.PlusComensalesTabPage.Name = "UltraTabPageControl3"
        Me.PlusComensalesTabPage.Size = New System.Drawing.Size(746, 402)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.SalonesAperturaPaxGrid)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(19, 47)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(706, 295)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Artículos fijos por persona en apertura de mesa"
        '
        'SalonesAperturaPaxGrid
        '
        Me.SalonesAperturaPaxGrid.ArribaAbajo = False
        Me.SalonesAperturaPaxGrid.AsignarLayoutEdicion = True
        Me.SalonesAperturaPaxGrid.AsignarLayoutLectura = False
        Me.SalonesAperturaPaxGrid.BloquearEdicion = False
        Me.SalonesAperturaPaxGrid.DataSource = Me.AperturaPaxBindingSource
        Appearance166.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesAperturaPaxGrid.DisplayLayout.Appearance = Appearance166
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn16.Header.VisiblePosition = 4
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        Me.SalonesAperturaPaxGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.SalonesAperturaPaxGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SalonesAperturaPaxGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance167.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance167.ForeColor = System.Drawing.Color.Black
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance167
        Appearance168.BackColor = System.Drawing.Color.White
        Appearance168.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.FixedRowAppearance = Appearance168
        Appearance169.BackColor = System.Drawing.Color.White
        Appearance169.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance169.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance169.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.HeaderAppearance = Appearance169
        Appearance170.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance170
        Appearance171.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.RowAppearance = Appearance171
        Appearance172.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SalonesAperturaPaxGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance172
        Appearance173.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook16.Appearance = Appearance173
        Appearance174.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook16.ThumbAppearance = Appearance174
        Appearance175.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook16.TrackAppearance = Appearance175
        Me.SalonesAperturaPaxGrid.DisplayLayout.ScrollBarLook = ScrollBarLook16
        Me.SalonesAperturaPaxGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesAperturaPaxGrid.Location = New System.Drawing.Point(25, 36)
        Me.SalonesAperturaPaxGrid.Name = "SalonesAperturaPax"
        Me.SalonesAperturaPaxGrid.Size = New System.Drawing.Size(660, 230)
        Me.SalonesAperturaPaxGrid.TabIndex = 0
        '
        'AperturaPaxBindingSource
        '
        Me.AperturaPaxBindingSource.DataMember = "FK_SalonesAperturaPax_Salones"
        Me.AperturaPaxBindingSource.DataSource = Me.SalonesBindingSource
        '
        'UltraTabPageControl4
        '
        Me.NivelesPlatosTabPage.Controls.Add(Me.GroupBox4)
        Me.NivelesPlatosTabPage.Location = New System.Drawing.Point(1, 23)
        Me.NivelesPlatosTabPage.Name = "UltraTabPageControl4"
        Me.NivelesPlatosTabPage.Size = New System.Drawing.Size(746, 402)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Visualizacion_Por_Niveles)
        Me.GroupBox4.Controls.Add(Me.NivelesGrid)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(18, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(706, 335)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Niveles de Platos"
        '
        'Visualizacion_Por_Niveles
        '
        Appearance176.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance176.FontData.BoldAsString = "True"
        Appearance176.FontData.Name = "Arial"
        Appearance176.FontData.SizeInPoints = 9.0!
        Me.Visualizacion_Por_Niveles.Appearance = Appearance176
        Me.Visualizacion_Por_Niveles.BackColor = System.Drawing.Color.Transparent
        Me.Visualizacion_Por_Niveles.BitAsociado = 0
        Me.Visualizacion_Por_Niveles.BloquearEdicion = False
        Me.Visualizacion_Por_Niveles.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SalonesBindingSource, "Visualizacion_Por_Niveles", True))
        Me.Visualizacion_Por_Niveles.Location = New System.Drawing.Point(10, 47)
        Me.Visualizacion_Por_Niveles.Name = "Visualizacion_Por_Niveles"
        Me.Visualizacion_Por_Niveles.Size = New System.Drawing.Size(280, 20)
        Me.Visualizacion_Por_Niveles.TabIndex = 3
        Me.Visualizacion_Por_Niveles.Text = "Visualización Comanda por Niveles"
        '
        'NivelesGrid
        '
        Me.NivelesGrid.ArribaAbajo = False
        Me.NivelesGrid.AsignarLayoutEdicion = True
        Me.NivelesGrid.AsignarLayoutLectura = False
        Me.NivelesGrid.BloquearEdicion = False
        Me.NivelesGrid.DataSource = Me.NivelesBindingSource
        Appearance177.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesGrid.DisplayLayout.Appearance = Appearance177
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn20.Header.VisiblePosition = 2
        UltraGridColumn21.Header.VisiblePosition = 3
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        Me.NivelesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.NivelesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.NivelesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance132.ForeColor = System.Drawing.Color.Black
        Me.NivelesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance132
        Appearance133.BackColor = System.Drawing.Color.White
        Appearance133.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance133
        Appearance134.BackColor = System.Drawing.Color.White
        Appearance134.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance134.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance134.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.NivelesGrid.DisplayLayout.Override.HeaderAppearance = Appearance134
        Appearance135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.NivelesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance135
        Appearance136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesGrid.DisplayLayout.Override.RowAppearance = Appearance136
        Appearance137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NivelesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance137
        Appearance138.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook17.Appearance = Appearance138
        Appearance139.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook17.ThumbAppearance = Appearance139
        Appearance140.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook17.TrackAppearance = Appearance140
        Me.NivelesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook17
        Me.NivelesGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NivelesGrid.Location = New System.Drawing.Point(305, 39)
        Me.NivelesGrid.Name = "GridNiveles"
        Me.NivelesGrid.Size = New System.Drawing.Size(373, 273)
        Me.NivelesGrid.TabIndex = 0
        '
        'NivelesBindingSource
        '
        Me.NivelesBindingSource.DataMember = "FK_SalonesNiveles_Salones"
        Me.NivelesBindingSource.DataSource = Me.SalonesBindingSource
        '
        'UltraTabPageControl5
        '
        Me.RangoMesasTabPage.Controls.Add(Me.GroupBox5)
        Me.RangoMesasTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.RangoMesasTabPage.Name = "UltraTabPageControl5"
        Me.RangoMesasTabPage.Size = New System.Drawing.Size(746, 402)
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.GroupBoxListaMesas)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Usar_Solo_Mesas_Rango)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(18, 13)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(706, 381)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        '
        'GroupBoxListaMesas
        '
        Me.GroupBoxListaMesas.Controls.Add(Me.ListaMesasGrid)
        Me.GroupBoxListaMesas.Location = New System.Drawing.Point(206, 20)
        Me.GroupBoxListaMesas.Name = "GroupBoxListaMesas"
        Me.GroupBoxListaMesas.Size = New System.Drawing.Size(178, 355)
        Me.GroupBoxListaMesas.TabIndex = 121
        Me.GroupBoxListaMesas.TabStop = False
        Me.GroupBoxListaMesas.Text = "Lista de Mesas"
        '
        'ListaMesasGrid
        '
        Me.ListaMesasGrid.ArribaAbajo = False
        Me.ListaMesasGrid.AsignarLayoutEdicion = True
        Me.ListaMesasGrid.AsignarLayoutLectura = False
        Me.ListaMesasGrid.BloquearEdicion = False
        Me.ListaMesasGrid.DataSource = Me.RangoMesasBindingSource
        Appearance141.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListaMesasGrid.DisplayLayout.Appearance = Appearance141
        UltraGridColumn22.Header.VisiblePosition = 0
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn24.Header.VisiblePosition = 2
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.ListaMesasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ListaMesasGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ListaMesasGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance142.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance142.ForeColor = System.Drawing.Color.Black
        Me.ListaMesasGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance142
        Appearance143.BackColor = System.Drawing.Color.White
        Appearance143.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ListaMesasGrid.DisplayLayout.Override.FixedRowAppearance = Appearance143
        Appearance144.BackColor = System.Drawing.Color.White
        Appearance144.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance144.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance144.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ListaMesasGrid.DisplayLayout.Override.HeaderAppearance = Appearance144
        Appearance145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ListaMesasGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance145
        Appearance146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListaMesasGrid.DisplayLayout.Override.RowAppearance = Appearance146
        Appearance147.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListaMesasGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance147
        Appearance148.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook18.Appearance = Appearance148
        Appearance149.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook18.ThumbAppearance = Appearance149
        Appearance150.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook18.TrackAppearance = Appearance150
        Me.ListaMesasGrid.DisplayLayout.ScrollBarLook = ScrollBarLook18
        Me.ListaMesasGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaMesasGrid.Location = New System.Drawing.Point(21, 20)
        Me.ListaMesasGrid.Name = "GridRangoMesasss"
        Me.ListaMesasGrid.Size = New System.Drawing.Size(134, 329)
        Me.ListaMesasGrid.TabIndex = 113
        '
        'RangoMesasBindingSource
        '
        Me.RangoMesasBindingSource.DataMember = "FK_SalonesRangoMesas_Salones"
        Me.RangoMesasBindingSource.DataSource = Me.SalonesBindingSource
        Me.RangoMesasBindingSource.Sort = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Mesa_Inicial)
        Me.GroupBox6.Controls.Add(Me.LblMesa_Inicial)
        Me.GroupBox6.Controls.Add(Me.Mesa_Final)
        Me.GroupBox6.Controls.Add(Me.LblMesaFinal)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(178, 125)
        Me.GroupBox6.TabIndex = 120
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Rango de Mesas"
        '
        'Mesa_Inicial
        '
        Me.Mesa_Inicial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Mesa_Inicial", True))
        Me.Mesa_Inicial.Location = New System.Drawing.Point(106, 36)
        Me.Mesa_Inicial.Name = "Mesa_Inicial"
        Me.Mesa_Inicial.Size = New System.Drawing.Size(52, 22)
        Me.Mesa_Inicial.TabIndex = 115
        Me.Mesa_Inicial.Value = Nothing
        '
        'LblMesa_Inicial
        '
        Me.LblMesa_Inicial.AutoSize = True
        Me.LblMesa_Inicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMesa_Inicial.Location = New System.Drawing.Point(19, 38)
        Me.LblMesa_Inicial.Name = "LblMesa_Inicial"
        Me.LblMesa_Inicial.Size = New System.Drawing.Size(74, 15)
        Me.LblMesa_Inicial.TabIndex = 114
        Me.LblMesa_Inicial.Text = "Mesa Inicial"
        '
        'Mesa_Final
        '
        Me.Mesa_Final.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Mesa_Final", True))
        Me.Mesa_Final.Location = New System.Drawing.Point(106, 63)
        Me.Mesa_Final.Name = "Mesa_Final"
        Me.Mesa_Final.Size = New System.Drawing.Size(52, 22)
        Me.Mesa_Final.TabIndex = 117
        Me.Mesa_Final.Value = Nothing
        '
        'LblMesaFinal
        '
        Me.LblMesaFinal.AutoSize = True
        Me.LblMesaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMesaFinal.Location = New System.Drawing.Point(19, 65)
        Me.LblMesaFinal.Name = "LblMesa_Final"
        Me.LblMesaFinal.Size = New System.Drawing.Size(67, 15)
        Me.LblMesaFinal.TabIndex = 116
        Me.LblMesaFinal.Text = "Mesa Final"
        '
        'Usar_Solo_Mesas_Rango
        '
        Appearance151.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance151.FontData.BoldAsString = "True"
        Appearance151.FontData.Name = "Arial"
        Appearance151.FontData.SizeInPoints = 9.0!
        Me.Usar_Solo_Mesas_Rango.Appearance = Appearance151
        Me.Usar_Solo_Mesas_Rango.BackColor = System.Drawing.Color.Transparent
        Me.Usar_Solo_Mesas_Rango.BitAsociado = 0
        Me.Usar_Solo_Mesas_Rango.BloquearEdicion = False
        Me.Usar_Solo_Mesas_Rango.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SalonesBindingSource, "Usar_Solo_Mesas_Rango", True))
        Me.Usar_Solo_Mesas_Rango.Location = New System.Drawing.Point(409, 52)
        Me.Usar_Solo_Mesas_Rango.Name = "Usar_Solo_Mesas_Rango"
        Me.Usar_Solo_Mesas_Rango.Size = New System.Drawing.Size(259, 20)
        Me.Usar_Solo_Mesas_Rango.TabIndex = 4
        Me.Usar_Solo_Mesas_Rango.Text = "Impedir acceso a mesas fuera del rango"
        '
        'MainTabControl
        '
        Appearance152.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance152
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance153.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance153.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance153.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance153.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance153.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance153
        Appearance154.BackColor = System.Drawing.Color.White
        Appearance154.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance154.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance154.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance154.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance154.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance154
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.PlusComensalesTabPage)
        Me.MainTabControl.Controls.Add(Me.NivelesPlatosTabPage)
        Me.MainTabControl.Controls.Add(Me.RangoMesasTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 124)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(750, 428)
        Me.MainTabControl.TabIndex = 30
        UltraTab1.Key = "DATOS_GENERALES"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "PLUS_APERTURA"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Plus Apertura Mesa"
        UltraTab3.Key = "PLUS_COMENSALES"
        UltraTab3.TabPage = Me.PlusComensalesTabPage
        UltraTab3.Text = "Plus Apertura Comensales"
        UltraTab4.Key = "NIVELES_PLATOS"
        UltraTab4.TabPage = Me.NivelesPlatosTabPage
        UltraTab4.Text = "Niveles de Platos"
        UltraTab5.Key = "RANGO_MESAS"
        UltraTab5.TabPage = Me.RangoMesasTabPage
        UltraTab5.Text = "Rango de Mesas"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(746, 402)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Location = New System.Drawing.Point(12, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(747, 61)
        Me.Panel1.TabIndex = 31
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(214, 22)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 85
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(295, 20)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(410, 22)
        Me.Descripcion.TabIndex = 86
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(152, 21)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 84
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(42, 23)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 82
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalonesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(94, 21)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(52, 22)
        Me.Codigo.TabIndex = 83
        Me.Codigo.Value = 0
        '
        'PanelDatosGenOpciones
        '
        Me.PanelDatosGenOpciones.Controls.Add(Me.LblRecargo)
        Me.PanelDatosGenOpciones.Controls.Add(Me.Obligatorio_EntrarComensales)
        Me.PanelDatosGenOpciones.Controls.Add(Me.Recargo)
        Me.PanelDatosGenOpciones.Controls.Add(Me.Pedir_Comensales)
        Me.PanelDatosGenOpciones.Location = New System.Drawing.Point(51, 19)
        Me.PanelDatosGenOpciones.Name = "PanelDatosGenOpciones"
        Me.PanelDatosGenOpciones.Size = New System.Drawing.Size(613, 100)
        Me.PanelDatosGenOpciones.TabIndex = 11
        '
        'FormSalones
        '
        Me.ClientSize = New System.Drawing.Size(774, 563)
        Me.Name = "FormSalones"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.SalonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recargo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pedir_Comensales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonesTipoPrecioGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonesTipoPrecioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.SalonesPlusAperturaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlusAperturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlusComensalesTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.SalonesAperturaPaxGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AperturaPaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NivelesPlatosTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.NivelesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NivelesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RangoMesasTabPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBoxListaMesas.ResumeLayout(False)
        CType(Me.ListaMesasGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RangoMesasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Mesa_Inicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mesa_Final, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDatosGenOpciones.ResumeLayout(False)
        Me.PanelDatosGenOpciones.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents SalonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalonesDataSet As CapaDatos.DsSalones
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SalonesTipoPrecioGrid As CapaUtil.TellaNoGrid
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SalonesPlusAperturaGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PlusComensalesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SalonesAperturaPaxGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SalonesTipoPrecioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlusAperturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AperturaPaxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Pedir_Comensales As CapaUtil.TellaNoEditorOption
    Friend WithEvents Recargo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblRecargo As System.Windows.Forms.Label
    Friend WithEvents NivelesPlatosTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NivelesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents NivelesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Visualizacion_Por_Niveles As CapaUtil.TellaNoEditorCheck
    Friend WithEvents RangoMesasTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RangoMesasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Usar_Solo_Mesas_Rango As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListaMesasGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LblMesaFinal As System.Windows.Forms.Label
    Friend WithEvents Mesa_Final As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblMesa_Inicial As System.Windows.Forms.Label
    Friend WithEvents Mesa_Inicial As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBoxListaMesas As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Obligatorio_EntrarComensales As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PanelDatosGenOpciones As System.Windows.Forms.Panel
End Class
