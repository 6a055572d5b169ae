<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockEntryForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Unitario")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Total")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Lote_Trazabilidad")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_StockInicial_Sublineas_StockInicial_Lineas")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_StockInicial_Lineas_TyC_StockInicial_Lineas")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_StockInicial_Sublineas_StockInicial_Lineas", 0)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_StockInicial_Lineas_TyC_StockInicial_Lineas", 0)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PriceOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.PartialLoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ImportFileButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadWarehouseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CAAlmacen = New CapaUtil.TellaNoLabelAsociado()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.AlmacenEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.CabeceraBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockInicialData = New CapaDatos_Stocks.DsStockInicial()
        Me.AlmacenLabel = New System.Windows.Forms.Label()
        Me.LineasGrid = New CapaUtil.TellaNoGrid()
        Me.LineasBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PriceOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AlmacenEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockInicialData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(923, 609)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.Panel1)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox3)
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Controls.Add(Me.LineasGrid)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(903, 530)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.PriceOptionSet)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 356)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(870, 91)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        '
        'PriceOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceOptionSet.Appearance = Appearance1
        Me.PriceOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.PriceOptionSet.BloquearEdicion = False
        Me.PriceOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PriceOptionSet.CheckedIndex = 0
        Appearance2.FontData.BoldAsString = "True"
        Me.PriceOptionSet.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "No poner precio unitario"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Poner P.M.C. Global"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Poner U.P.C. Global"
        Appearance3.FontData.BoldAsString = "True"
        ValueListItem4.Appearance = Appearance3
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Poner P.M.C. del Almacén"
        Appearance4.FontData.BoldAsString = "True"
        ValueListItem5.Appearance = Appearance4
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Poner U.P.C. del Almacén"
        Me.PriceOptionSet.Items.Add(ValueListItem1)
        Me.PriceOptionSet.Items.Add(ValueListItem2)
        Me.PriceOptionSet.Items.Add(ValueListItem3)
        Me.PriceOptionSet.Items.Add(ValueListItem4)
        Me.PriceOptionSet.Items.Add(ValueListItem5)
        Me.PriceOptionSet.ItemSpacingHorizontal = 40
        Me.PriceOptionSet.ItemSpacingVertical = 5
        Me.PriceOptionSet.Location = New System.Drawing.Point(13, 19)
        Me.PriceOptionSet.Name = "TellaNoEditorOption1"
        Me.PriceOptionSet.Size = New System.Drawing.Size(356, 59)
        Me.PriceOptionSet.TabIndex = 0
        Me.PriceOptionSet.Text = "No poner precio unitario"
        '
        'PartialLoadButton
        '
        Me.PartialLoadButton.Appearance = Appearance5
        Me.PartialLoadButton.BackColor = System.Drawing.Color.Transparent
        Me.PartialLoadButton.ConHover = True
        Me.PartialLoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PartialLoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartialLoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PartialLoadButton.Image = Nothing
        Me.PartialLoadButton.Location = New System.Drawing.Point(196, 9)
        Me.PartialLoadButton.Name = "btnCargaSelectiva"
        Me.PartialLoadButton.PressedAppearance = Appearance5
        Me.PartialLoadButton.Size = New System.Drawing.Size(155, 53)
        Me.PartialLoadButton.TabIndex = 5
        Me.PartialLoadButton.Text = "Carga Selectiva de Artículos"
        Me.PartialLoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PartialLoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ImportFileButton
        '
        Me.ImportFileButton.Appearance = Appearance6
        Me.ImportFileButton.BackColor = System.Drawing.Color.Transparent
        Me.ImportFileButton.ConHover = True
        Me.ImportFileButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ImportFileButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportFileButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ImportFileButton.Image = Nothing
        Me.ImportFileButton.Location = New System.Drawing.Point(554, 9)
        Me.ImportFileButton.Name = "btnImportar"
        Me.ImportFileButton.PressedAppearance = Appearance6
        Me.ImportFileButton.Size = New System.Drawing.Size(155, 53)
        Me.ImportFileButton.TabIndex = 4
        Me.ImportFileButton.Text = "Importar de Fichero"
        Me.ImportFileButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImportFileButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteScreenButton
        '
        Me.DeleteScreenButton.Appearance = Appearance7
        Me.DeleteScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteScreenButton.ConHover = True
        Me.DeleteScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteScreenButton.Image = Nothing
        Me.DeleteScreenButton.Location = New System.Drawing.Point(733, 9)
        Me.DeleteScreenButton.Name = "btnBorrar"
        Me.DeleteScreenButton.PressedAppearance = Appearance7
        Me.DeleteScreenButton.Size = New System.Drawing.Size(155, 53)
        Me.DeleteScreenButton.TabIndex = 3
        Me.DeleteScreenButton.Text = "Borrar Pantalla"
        Me.DeleteScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LoadWarehouseButton
        '
        Me.LoadWarehouseButton.Appearance = Appearance8
        Me.LoadWarehouseButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadWarehouseButton.ConHover = True
        Me.LoadWarehouseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadWarehouseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadWarehouseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadWarehouseButton.Image = Nothing
        Me.LoadWarehouseButton.Location = New System.Drawing.Point(375, 9)
        Me.LoadWarehouseButton.Name = "btnCarga2"
        Me.LoadWarehouseButton.PressedAppearance = Appearance8
        Me.LoadWarehouseButton.Size = New System.Drawing.Size(155, 53)
        Me.LoadWarehouseButton.TabIndex = 2
        Me.LoadWarehouseButton.Text = "Cargar Todos los Artículos de un Almacén"
        Me.LoadWarehouseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadWarehouseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LoadAllButton
        '
        Me.LoadAllButton.Appearance = Appearance9
        Me.LoadAllButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadAllButton.ConHover = True
        Me.LoadAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadAllButton.Image = Nothing
        Me.LoadAllButton.Location = New System.Drawing.Point(17, 9)
        Me.LoadAllButton.Name = "btnCarga1"
        Me.LoadAllButton.PressedAppearance = Appearance9
        Me.LoadAllButton.Size = New System.Drawing.Size(155, 53)
        Me.LoadAllButton.TabIndex = 1
        Me.LoadAllButton.Text = "Cargar Todos los Artículos"
        Me.LoadAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CAAlmacen)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.AlmacenEditor)
        Me.GroupBox1.Controls.Add(Me.AlmacenLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(870, 48)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'CAAlmacen
        '
        Me.CAAlmacen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CAAlmacen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CAAlmacen.Cfg01_ControlEnlace = Nothing
        Me.CAAlmacen.cfg02_TablaLectura = Nothing
        Me.CAAlmacen.cfg03_ColumnaLectura = Nothing
        Me.CAAlmacen.cfg04_ColumnaMostrar = Nothing
        Me.CAAlmacen.Location = New System.Drawing.Point(248, 17)
        Me.CAAlmacen.Name = "CAAlmacen"
        Me.CAAlmacen.Size = New System.Drawing.Size(597, 22)
        Me.CAAlmacen.TabIndex = 400
        Me.CAAlmacen.UseMnemonic = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(207, 17)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'AlmacenEditor
        '
        Me.AlmacenEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBinding, "Almacen", True))
        Me.AlmacenEditor.Location = New System.Drawing.Point(101, 17)
        Me.AlmacenEditor.Name = "AlmacenUltraMaskedEdit"
        Me.AlmacenEditor.Size = New System.Drawing.Size(100, 22)
        Me.AlmacenEditor.TabIndex = 31
        Me.AlmacenEditor.Value = 0
        '
        'CabeceraBinding
        '
        Me.CabeceraBinding.DataMember = "StockInicial_Cabecera"
        Me.CabeceraBinding.DataSource = Me.StockInicialData
        '
        'StockInicialData
        '
        Me.StockInicialData.DataSetName = "DsStockInicial"
        Me.StockInicialData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AlmacenLabel
        '
        Me.AlmacenLabel.AutoSize = True
        Me.AlmacenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlmacenLabel.Location = New System.Drawing.Point(21, 21)
        Me.AlmacenLabel.Name = "AlmacenLabel"
        Me.AlmacenLabel.Size = New System.Drawing.Size(57, 15)
        Me.AlmacenLabel.TabIndex = 30
        Me.AlmacenLabel.Text = "Almacén"
        '
        'LineasGrid
        '
        Me.LineasGrid.ArribaAbajo = False
        Me.LineasGrid.AsignarLayoutEdicion = True
        Me.LineasGrid.AsignarLayoutLectura = False
        Me.LineasGrid.BloquearEdicion = False
        Me.LineasGrid.DataSource = Me.LineasBinding
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 5
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn14.Header.Caption = "Descripción"
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn14.Width = 277
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn17.Header.VisiblePosition = 2
        UltraGridColumn18.Header.VisiblePosition = 3
        UltraGridColumn19.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19})
        UltraGridBand2.UseRowLayout = True
        UltraGridColumn20.Header.VisiblePosition = 0
        UltraGridColumn21.Header.VisiblePosition = 1
        UltraGridColumn22.Header.VisiblePosition = 2
        UltraGridColumn23.Header.VisiblePosition = 3
        UltraGridColumn24.Header.VisiblePosition = 4
        UltraGridColumn25.Header.VisiblePosition = 5
        UltraGridColumn26.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        Me.LineasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LineasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LineasGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.LineasGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LineasGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.LineasGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.LineasGrid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.LineasGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineasGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance16
        Appearance17.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook1.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance19
        Me.LineasGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LineasGrid.Location = New System.Drawing.Point(17, 63)
        Me.LineasGrid.Name = "StockInicial_LineasUltraGrid"
        Me.LineasGrid.Size = New System.Drawing.Size(870, 283)
        Me.LineasGrid.TabIndex = 33
        '
        'LineasBinding
        '
        Me.LineasBinding.DataMember = "FK_StockInicial_Lineas_StockInicial_Cabecera"
        Me.LineasBinding.DataSource = Me.CabeceraBinding
        '
        'MainTabs
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance20
        Me.MainTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance21.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance21.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance21.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance21.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance21.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance22.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance22.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance22.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance22.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.MainTabs.ClientAreaAppearance = Appearance22
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(9, 47)
        Me.MainTabs.Name = "UltraTabControl1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(907, 556)
        Me.MainTabs.TabIndex = 33
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(903, 530)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PartialLoadButton)
        Me.Panel1.Controls.Add(Me.DeleteScreenButton)
        Me.Panel1.Controls.Add(Me.ImportFileButton)
        Me.Panel1.Controls.Add(Me.LoadAllButton)
        Me.Panel1.Controls.Add(Me.LoadWarehouseButton)
        Me.Panel1.Location = New System.Drawing.Point(0, 459)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 72)
        Me.Panel1.TabIndex = 37
        '
        'StockEntryForm
        '
        Me.ClientSize = New System.Drawing.Size(923, 609)
        Me.Name = "FormEntradaStockInicial"
        Me.Text = "ENTRADA DE STOCK INICIAL"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PriceOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AlmacenEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockInicialData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StockInicialData As CapaDatos_Stocks.DsStockInicial
    Friend WithEvents CabeceraBinding As System.Windows.Forms.BindingSource
    Friend WithEvents LineasBinding As System.Windows.Forms.BindingSource
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AlmacenEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LineasGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CAAlmacen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DeleteScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadWarehouseButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PriceOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ImportFileButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PartialLoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AlmacenLabel As Label
    Friend WithEvents Panel1 As Panel
End Class
