<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationProductsForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Cabecera", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiaYHora")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comensales")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodCliente")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Reservas_Mesas_Reservas_Cabecera")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Reservas_Productos_Reservas_Cabecera")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Reservas_Mesas_Reservas_Cabecera", 0)
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mesa")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Reservas_Productos_Reservas_Cabecera", 0)
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Reservas_Productos", -1)
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Reserva")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me._exitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._productsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReservas = New CapaDatos.DsReservas()
        Me.Reservas_CabeceraUltraGrid = New CapaUtil.TellaNoGrid()
        Me._reservationsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me._keypadCalculator2 = New CapaUtil.zCalculadora()
        Me.Reservas_ProductosUltraGrid = New CapaUtil.TellaNoGrid()
        Me._deleteProductButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._gridPanel = New System.Windows.Forms.Panel()
        Me._previousProductPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._nextProductButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._nextProductPageButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._previousProductButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._clearAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me._departmentsPanel = New System.Windows.Forms.Panel()
        Me.DepartmentsPluContainer = New CapaUtil.zContenedorPLUs()
        Me._plusPanel = New System.Windows.Forms.Panel()
        Me.PlusPluContainer = New CapaUtil.zContenedorPLUs()
        Me._lastConsumptionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me._productsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reservas_CabeceraUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._reservationsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reservas_ProductosUltraGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._gridPanel.SuspendLayout()
        Me._departmentsPanel.SuspendLayout()
        Me._plusPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me._lastConsumptionButton)
        Me.PanelPie.Controls.Add(Me._deleteProductButton)
        Me.PanelPie.Controls.Add(Me._clearAllButton)
        Me.PanelPie.Controls.Add(Me._exitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 569)
        Me.PanelPie.Size = New System.Drawing.Size(928, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me._plusPanel)
        Me.PanelPpal.Controls.Add(Me._departmentsPanel)
        Me.PanelPpal.Controls.Add(Me._gridPanel)
        Me.PanelPpal.Controls.Add(Me._keypadCalculator2)
        Me.PanelPpal.Controls.Add(Me.Reservas_CabeceraUltraGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(928, 638)
        Me.PanelPpal.Controls.SetChildIndex(Me.Reservas_CabeceraUltraGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me._keypadCalculator2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me._gridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me._departmentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me._plusPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        '_exitButton
        '
        Me._exitButton.Appearance = Appearance1
        Me._exitButton.BackColor = System.Drawing.Color.Transparent
        Me._exitButton.ConHover = True
        Me._exitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._exitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._exitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SALIR
        Me._exitButton.Image = Nothing
        Me._exitButton.Location = New System.Drawing.Point(760, 16)
        Me._exitButton.Name = "ZBotonSinFoco1"
        Me._exitButton.PressedAppearance = Appearance1
        Me._exitButton.Size = New System.Drawing.Size(148, 35)
        Me._exitButton.TabIndex = 24
        Me._exitButton.Text = "Salir"
        Me._exitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._exitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.SALIR
        '
        '_productsBindingSource2
        '
        Me._productsBindingSource2.DataMember = "Reservas_Productos"
        Me._productsBindingSource2.DataSource = Me.DsReservas
        '
        'DsReservas
        '
        Me.DsReservas.DataSetName = "DsReservas"
        Me.DsReservas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Reservas_CabeceraUltraGrid
        '
        Me.Reservas_CabeceraUltraGrid.ArribaAbajo = False
        Me.Reservas_CabeceraUltraGrid.AsignarLayoutEdicion = False
        Me.Reservas_CabeceraUltraGrid.AsignarLayoutLectura = False
        Me.Reservas_CabeceraUltraGrid.BloquearEdicion = False
        Me.Reservas_CabeceraUltraGrid.DataSource = Me._reservationsBindingSource2
        UltraGridBand1.CardSettings.CaptionField = "Cliente"
        UltraGridBand1.CardView = True
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn3.Header.Caption = "Día y hora"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.Caption = "Teléfono 1"
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn6.Header.Caption = "Teléfono 2"
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn8.Header.Caption = "Salón"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn16.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 9
        UltraGridColumn46.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 10
        UltraGridColumn49.Header.VisiblePosition = 11
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn16, UltraGridColumn46, UltraGridColumn48, UltraGridColumn49})
        UltraGridBand2.CardView = True
        UltraGridColumn62.Header.VisiblePosition = 0
        UltraGridColumn63.Header.VisiblePosition = 1
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn62, UltraGridColumn63})
        UltraGridColumn64.Header.VisiblePosition = 0
        UltraGridColumn65.Header.VisiblePosition = 1
        UltraGridColumn66.Header.VisiblePosition = 2
        UltraGridColumn67.Header.VisiblePosition = 3
        UltraGridColumn68.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68})
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Reservas_CabeceraUltraGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Reservas_CabeceraUltraGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reservas_CabeceraUltraGrid.Location = New System.Drawing.Point(5, 9)
        Me.Reservas_CabeceraUltraGrid.Name = "Reservas_CabeceraUltraGrid"
        Me.Reservas_CabeceraUltraGrid.Size = New System.Drawing.Size(248, 247)
        Me.Reservas_CabeceraUltraGrid.TabIndex = 26
        '
        '_reservationsBindingSource2
        '
        Me._reservationsBindingSource2.DataMember = "Reservas_Cabecera"
        Me._reservationsBindingSource2.DataSource = Me.DsReservas
        '
        '_keypadCalculator2
        '
        Me._keypadCalculator2.AnguloGradienteTeclas = 40.0!
        Me._keypadCalculator2.BackColor = System.Drawing.Color.Black
        Me._keypadCalculator2.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me._keypadCalculator2.BackColorPantalla = System.Drawing.Color.Black
        Me._keypadCalculator2.BordeExternoTeclas = 3
        Me._keypadCalculator2.BordeInternoTeclas = 2
        Me._keypadCalculator2.BorderColor = System.Drawing.Color.Black
        Me._keypadCalculator2.BorderRadius = 0
        Me._keypadCalculator2.BorderSize = 1
        Me._keypadCalculator2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._keypadCalculator2.CerosALaIzquierda = False
        Me._keypadCalculator2.ColorBaseRestyling = System.Drawing.Color.Empty
        Me._keypadCalculator2.ColorTexto = System.Drawing.Color.Empty
        Me._keypadCalculator2.EnabledTeclas = True
        Me._keypadCalculator2.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me._keypadCalculator2.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me._keypadCalculator2.ForeColorPantalla = System.Drawing.Color.White
        Me._keypadCalculator2.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me._keypadCalculator2.LabCal = ""
        Me._keypadCalculator2.Location = New System.Drawing.Point(740, 9)
        Me._keypadCalculator2.MargenDer = 3
        Me._keypadCalculator2.MargenInf = 4
        Me._keypadCalculator2.MargenIzq = 3
        Me._keypadCalculator2.MargenSup = 3
        Me._keypadCalculator2.Name = "ZCalculadora1"
        Me._keypadCalculator2.PantallaHeight = 25
        Me._keypadCalculator2.PantallaVisible = True
        Me._keypadCalculator2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me._keypadCalculator2.RadioTeclas = 4
        Me._keypadCalculator2.SeparacionVerBtn = 0
        Me._keypadCalculator2.SeparacionVerPant = 5
        Me._keypadCalculator2.SeperacionHorBtn = 0
        Me._keypadCalculator2.Size = New System.Drawing.Size(184, 247)
        Me._keypadCalculator2.TabIndex = 0
        Me._keypadCalculator2.TabStop = False
        Me._keypadCalculator2.TamanyoSombraTeclas = 2
        '
        'Reservas_ProductosUltraGrid
        '
        Me.Reservas_ProductosUltraGrid.ArribaAbajo = False
        Me.Reservas_ProductosUltraGrid.AsignarLayoutEdicion = False
        Me.Reservas_ProductosUltraGrid.AsignarLayoutLectura = False
        Me.Reservas_ProductosUltraGrid.BloquearEdicion = False
        Me.Reservas_ProductosUltraGrid.DataSource = Me._productsBindingSource2
        Me.Reservas_ProductosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn69.Header.VisiblePosition = 0
        UltraGridColumn69.Hidden = True
        UltraGridColumn69.Width = 87
        UltraGridColumn70.Header.VisiblePosition = 1
        UltraGridColumn70.Hidden = True
        UltraGridColumn70.Width = 91
        UltraGridColumn71.Header.Caption = "Código"
        UltraGridColumn71.Header.VisiblePosition = 2
        UltraGridColumn71.Width = 64
        UltraGridColumn72.Header.VisiblePosition = 4
        UltraGridColumn72.MaskInput = ""
        UltraGridColumn72.Width = 82
        UltraGridColumn73.Header.Caption = "Descripción"
        UltraGridColumn73.Header.VisiblePosition = 3
        UltraGridColumn73.Width = 258
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73})
        Me.Reservas_ProductosUltraGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Reservas_ProductosUltraGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Reservas_ProductosUltraGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.ExtendFirstCell
        Me.Reservas_ProductosUltraGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance30.BackColor = System.Drawing.Color.Navy
        Appearance30.ForeColor = System.Drawing.Color.White
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance30
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Reservas_ProductosUltraGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.Reservas_ProductosUltraGrid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reservas_ProductosUltraGrid.Location = New System.Drawing.Point(4, 3)
        Me.Reservas_ProductosUltraGrid.Name = "Reservas_ProductosUltraGrid"
        Me.Reservas_ProductosUltraGrid.Size = New System.Drawing.Size(425, 239)
        Me.Reservas_ProductosUltraGrid.TabIndex = 26
        '
        '_deleteProductButton
        '
        Me._deleteProductButton.Appearance = Appearance31
        Me._deleteProductButton.BackColor = System.Drawing.Color.Transparent
        Me._deleteProductButton.ConHover = True
        Me._deleteProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._deleteProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._deleteProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me._deleteProductButton.Image = Nothing
        Me._deleteProductButton.Location = New System.Drawing.Point(189, 16)
        Me._deleteProductButton.Name = "ZBotonBorrarProducto"
        Me._deleteProductButton.PressedAppearance = Appearance31
        Me._deleteProductButton.Size = New System.Drawing.Size(148, 35)
        Me._deleteProductButton.TabIndex = 28
        Me._deleteProductButton.Text = "Borrar Producto"
        Me._deleteProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._deleteProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_gridPanel
        '
        Me._gridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._gridPanel.Controls.Add(Me._previousProductPageButton)
        Me._gridPanel.Controls.Add(Me._nextProductButton)
        Me._gridPanel.Controls.Add(Me._nextProductPageButton)
        Me._gridPanel.Controls.Add(Me._previousProductButton)
        Me._gridPanel.Controls.Add(Me.Reservas_ProductosUltraGrid)
        Me._gridPanel.Location = New System.Drawing.Point(257, 9)
        Me._gridPanel.Name = "Panel1"
        Me._gridPanel.Size = New System.Drawing.Size(480, 247)
        Me._gridPanel.TabIndex = 30
        '
        '_previousProductPageButton
        '
        Me._previousProductPageButton.Appearance = Appearance32
        Me._previousProductPageButton.BackColor = System.Drawing.Color.Transparent
        Me._previousProductPageButton.ConHover = True
        Me._previousProductPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._previousProductPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me._previousProductPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._previousProductPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me._previousProductPageButton.Image = Nothing
        Me._previousProductPageButton.Location = New System.Drawing.Point(430, 3)
        Me._previousProductPageButton.Name = "ZBotonProductoPagAnterior"
        Me._previousProductPageButton.PressedAppearance = Appearance32
        Me._previousProductPageButton.Size = New System.Drawing.Size(46, 48)
        Me._previousProductPageButton.TabIndex = 74
        Me._previousProductPageButton.Text = Nothing
        Me._previousProductPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._previousProductPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        '_nextProductButton
        '
        Me._nextProductButton.Appearance = Appearance33
        Me._nextProductButton.BackColor = System.Drawing.Color.Transparent
        Me._nextProductButton.ConHover = True
        Me._nextProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._nextProductButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me._nextProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nextProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me._nextProductButton.Image = Nothing
        Me._nextProductButton.Location = New System.Drawing.Point(430, 132)
        Me._nextProductButton.Name = "ZBotonProductoSiguiente"
        Me._nextProductButton.PressedAppearance = Appearance33
        Me._nextProductButton.Size = New System.Drawing.Size(46, 48)
        Me._nextProductButton.TabIndex = 77
        Me._nextProductButton.Text = Nothing
        Me._nextProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._nextProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        '_nextProductPageButton
        '
        Me._nextProductPageButton.Appearance = Appearance34
        Me._nextProductPageButton.BackColor = System.Drawing.Color.Transparent
        Me._nextProductPageButton.ConHover = True
        Me._nextProductPageButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._nextProductPageButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me._nextProductPageButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nextProductPageButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me._nextProductPageButton.Image = Nothing
        Me._nextProductPageButton.Location = New System.Drawing.Point(430, 194)
        Me._nextProductPageButton.Name = "ZBotonProductoPagSiguiente"
        Me._nextProductPageButton.PressedAppearance = Appearance34
        Me._nextProductPageButton.Size = New System.Drawing.Size(46, 48)
        Me._nextProductPageButton.TabIndex = 76
        Me._nextProductPageButton.Text = Nothing
        Me._nextProductPageButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._nextProductPageButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        '_previousProductButton
        '
        Me._previousProductButton.Appearance = Appearance35
        Me._previousProductButton.BackColor = System.Drawing.Color.Transparent
        Me._previousProductButton.ConHover = True
        Me._previousProductButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._previousProductButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me._previousProductButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._previousProductButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me._previousProductButton.Image = Nothing
        Me._previousProductButton.Location = New System.Drawing.Point(430, 62)
        Me._previousProductButton.Name = "ZBotonProductoAnterior"
        Me._previousProductButton.PressedAppearance = Appearance35
        Me._previousProductButton.Size = New System.Drawing.Size(46, 48)
        Me._previousProductButton.TabIndex = 75
        Me._previousProductButton.Text = Nothing
        Me._previousProductButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._previousProductButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        '_clearAllButton
        '
        Me._clearAllButton.Appearance = Appearance38
        Me._clearAllButton.BackColor = System.Drawing.Color.Transparent
        Me._clearAllButton.ConHover = True
        Me._clearAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._clearAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._clearAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me._clearAllButton.Image = Nothing
        Me._clearAllButton.Location = New System.Drawing.Point(18, 16)
        Me._clearAllButton.Name = "ZBotonBorrarTodo"
        Me._clearAllButton.PressedAppearance = Appearance38
        Me._clearAllButton.Size = New System.Drawing.Size(148, 35)
        Me._clearAllButton.TabIndex = 78
        Me._clearAllButton.Text = "Inicializar"
        Me._clearAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._clearAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        '_departmentsPanel
        '
        Me._departmentsPanel.BackColor = System.Drawing.Color.White
        Me._departmentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._departmentsPanel.Controls.Add(Me.DepartmentsPluContainer)
        Me._departmentsPanel.Location = New System.Drawing.Point(5, 272)
        Me._departmentsPanel.Name = "Panel2"
        Me._departmentsPanel.Size = New System.Drawing.Size(270, 287)
        Me._departmentsPanel.TabIndex = 80
        '
        'DepartmentsPluContainer
        '
        Me.DepartmentsPluContainer.BackColorInterior = System.Drawing.Color.Teal
        Me.DepartmentsPluContainer.BorderColor = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.BorderRadius = 0
        Me.DepartmentsPluContainer.BorderSize = 1
        Me.DepartmentsPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepartmentsPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.ColorDegradadoPLUs = False
        Me.DepartmentsPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.DepartmentsPluContainer.ImagenPluHeight = 56
        Me.DepartmentsPluContainer.ImagenPluWidth = 56
        Me.DepartmentsPluContainer.Location = New System.Drawing.Point(10, 6)
        Me.DepartmentsPluContainer.MargenHor = 5
        Me.DepartmentsPluContainer.MargenVer = 5
        Me.DepartmentsPluContainer.Multipagina = True
        Me.DepartmentsPluContainer.Name = "zcont_Departamentos"
        Me.DepartmentsPluContainer.Pagina = 0
        Me.DepartmentsPluContainer.PlusConSubtitulo = False
        Me.DepartmentsPluContainer.RadioImgPorcentaje = 0
        Me.DepartmentsPluContainer.SeparacionMinimaHor = 3
        Me.DepartmentsPluContainer.SeparacionMinimaVer = 3
        Me.DepartmentsPluContainer.Size = New System.Drawing.Size(248, 272)
        Me.DepartmentsPluContainer.TabIndex = 0
        Me.DepartmentsPluContainer.TabStop = False
        Me.DepartmentsPluContainer.TamanyoBordePLUs = 1
        Me.DepartmentsPluContainer.Text = "ZContenedorPLUs1"
        Me.DepartmentsPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.LetraYColor
        Me.DepartmentsPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        '_plusPanel
        '
        Me._plusPanel.BackColor = System.Drawing.Color.White
        Me._plusPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._plusPanel.Controls.Add(Me.PlusPluContainer)
        Me._plusPanel.Location = New System.Drawing.Point(281, 272)
        Me._plusPanel.Name = "Panel3"
        Me._plusPanel.Size = New System.Drawing.Size(643, 287)
        Me._plusPanel.TabIndex = 81
        '
        'PlusPluContainer
        '
        Me.PlusPluContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlusPluContainer.BorderColor = System.Drawing.Color.Black
        Me.PlusPluContainer.BorderRadius = 0
        Me.PlusPluContainer.BorderSize = 1
        Me.PlusPluContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlusPluContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PlusPluContainer.ColorDegradadoPLUs = False
        Me.PlusPluContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PlusPluContainer.ImagenPluHeight = 56
        Me.PlusPluContainer.ImagenPluWidth = 56
        Me.PlusPluContainer.Location = New System.Drawing.Point(13, 6)
        Me.PlusPluContainer.MargenHor = 5
        Me.PlusPluContainer.MargenVer = 5
        Me.PlusPluContainer.Multipagina = True
        Me.PlusPluContainer.Name = "zcont_PLUS"
        Me.PlusPluContainer.Pagina = 0
        Me.PlusPluContainer.PlusConSubtitulo = False
        Me.PlusPluContainer.RadioImgPorcentaje = 0
        Me.PlusPluContainer.SeparacionMinimaHor = 3
        Me.PlusPluContainer.SeparacionMinimaVer = 3
        Me.PlusPluContainer.Size = New System.Drawing.Size(611, 272)
        Me.PlusPluContainer.TabIndex = 0
        Me.PlusPluContainer.TabStop = False
        Me.PlusPluContainer.TamanyoBordePLUs = 1
        Me.PlusPluContainer.Text = "ZContenedorPLUs2"
        Me.PlusPluContainer.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.LetraYColor
        Me.PlusPluContainer.zModoSeleccion = CapaUtil.zContenedorPLUs.enumSeleccion.Nada
        '
        '_lastConsumptionButton
        '
        Me._lastConsumptionButton.Appearance = Appearance36
        Me._lastConsumptionButton.BackColor = System.Drawing.Color.Transparent
        Me._lastConsumptionButton.ConHover = True
        Me._lastConsumptionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me._lastConsumptionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lastConsumptionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me._lastConsumptionButton.Image = Nothing
        Me._lastConsumptionButton.Location = New System.Drawing.Point(363, 16)
        Me._lastConsumptionButton.Name = "ZBotonUltimoConsumo"
        Me._lastConsumptionButton.PressedAppearance = Appearance36
        Me._lastConsumptionButton.Size = New System.Drawing.Size(148, 35)
        Me._lastConsumptionButton.TabIndex = 79
        Me._lastConsumptionButton.Text = "Último Consumo"
        Me._lastConsumptionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lastConsumptionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReservationProductsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 638)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(1000, 750)
        Me.MinimumSize = New System.Drawing.Size(930, 633)
        Me.Name = "FormTPVReservasProductos"
        Me.ShowInTaskbar = False
        Me.Text = "ARTÍCULOS DE LA RESERVA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me._productsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReservas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reservas_CabeceraUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._reservationsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reservas_ProductosUltraGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me._gridPanel.ResumeLayout(False)
        Me._departmentsPanel.ResumeLayout(False)
        Me._plusPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PlusPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents DepartmentsPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents _exitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DsReservas As CapaDatos.DsReservas
    Friend WithEvents _productsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents _reservationsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Reservas_CabeceraUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _keypadCalculator2 As CapaUtil.zCalculadora
    Friend WithEvents Reservas_ProductosUltraGrid As CapaUtil.TellaNoGrid
    Friend WithEvents _deleteProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _gridPanel As System.Windows.Forms.Panel
    Friend WithEvents _previousProductPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _nextProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _nextProductPageButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _previousProductButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _clearAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents _departmentsPanel As System.Windows.Forms.Panel
    Friend WithEvents _plusPanel As System.Windows.Forms.Panel
    Friend WithEvents _lastConsumptionButton As CapaUtil.TellaNoBotonSinFoco
End Class
