<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectorBuscador_zFormBuscador
    Inherits CapaUtil.FormBaseVisual

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.cboClaves = New System.Windows.Forms.ComboBox()
        Me.txtBuscar = New System.Windows.Forms.TextBox()
        Me.BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelCentral = New System.Windows.Forms.Panel()
        Me.PanelGridYOpciones = New System.Windows.Forms.Panel()
        Me.UG = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CtrlOpcionesAvanzadasUg1 = New CapaUtil.CtrlOpcionesAvanzadasUg()
        Me.Subir = New CapaRecursos.BotonNaranja()
        Me.Bajar = New CapaRecursos.BotonNaranja()
        Me.ListBoxFiltros = New System.Windows.Forms.ListBox()
        Me.GroupBoxFiltros = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutBotonesGral = New System.Windows.Forms.FlowLayoutPanel()
        Me.TellaNoBotonTecladoEnPantalla = New CapaRecursos.BotonNaranja()
        Me.cmdSeleccionar = New CapaRecursos.BotonNaranja()
        Me.cmdSalir = New CapaRecursos.BotonNaranja()
        Me.TellaNoBotonOpcionesAvanzadas = New CapaRecursos.BotonNaranja()
        Me.ZTecladoTactil1 = New CapaUtil.zTecladoTactil()
        Me.Derecha = New CapaRecursos.BotonNaranja()
        Me.Izquierda = New CapaRecursos.BotonNaranja()
        Me.TipoBusqueda = New TellaNoEditorOption()
        Me.PanelCabecera = New System.Windows.Forms.Panel()
        Me.PanelPie = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCentral.SuspendLayout()
        Me.PanelGridYOpciones.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFiltros.SuspendLayout()
        Me.FlowLayoutBotonesGral.SuspendLayout()
        CType(Me.TipoBusqueda, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCabecera.SuspendLayout()
        Me.PanelPie.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelCentral)
        Me.PanelPpal.Controls.Add(Me.PanelPie)
        Me.PanelPpal.Controls.Add(Me.PanelCabecera)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 732)
        '
        'cboClaves
        '
        Me.cboClaves.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboClaves.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClaves.DropDownWidth = 300
        Me.cboClaves.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClaves.FormattingEnabled = True
        Me.cboClaves.Location = New System.Drawing.Point(355, 21)
        Me.cboClaves.Name = "cboClaves"
        Me.cboClaves.Size = New System.Drawing.Size(283, 26)
        Me.cboClaves.TabIndex = 0
        '
        'txtBuscar
        '
        Me.txtBuscar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuscar.Location = New System.Drawing.Point(355, 52)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(283, 25)
        Me.txtBuscar.TabIndex = 1
        '
        'BS
        '
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(175, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 18)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Campo de Búsqueda"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(175, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 18)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Texto a Buscar"
        '
        'PanelCentral
        '
        Me.PanelCentral.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.PanelCentral.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCentral.Controls.Add(Me.PanelGridYOpciones)
        Me.PanelCentral.Controls.Add(Me.Subir)
        Me.PanelCentral.Controls.Add(Me.Bajar)
        Me.PanelCentral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCentral.Location = New System.Drawing.Point(0, 94)
        Me.PanelCentral.Name = "PanelCentral"
        Me.PanelCentral.Size = New System.Drawing.Size(1012, 348)
        Me.PanelCentral.TabIndex = 406
        '
        'PanelGridYOpciones
        '
        Me.PanelGridYOpciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelGridYOpciones.Controls.Add(Me.UG)
        Me.PanelGridYOpciones.Controls.Add(Me.CtrlOpcionesAvanzadasUg1)
        Me.PanelGridYOpciones.Location = New System.Drawing.Point(0, 0)
        Me.PanelGridYOpciones.Name = "PanelGridYOpciones"
        Me.PanelGridYOpciones.Size = New System.Drawing.Size(950, 344)
        Me.PanelGridYOpciones.TabIndex = 404
        '
        'UG
        '
        Me.UG.DataSource = Me.BS
        Me.UG.DisplayLayout.ColumnChooserEnabled = Infragistics.Win.DefaultableBoolean.[True]
        Me.UG.DisplayLayout.MaxBandDepth = 2
        Me.UG.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UG.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.UG.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UG.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.UG.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.UG.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.UG.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.UG.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UG.Location = New System.Drawing.Point(0, 0)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(950, 313)
        Me.UG.TabIndex = 400
        '
        'CtrlOpcionesAvanzadasUg1
        '
        Me.CtrlOpcionesAvanzadasUg1.DescripcionConsulta = ""
        Me.CtrlOpcionesAvanzadasUg1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CtrlOpcionesAvanzadasUg1.Location = New System.Drawing.Point(0, 313)
        Me.CtrlOpcionesAvanzadasUg1.Name = "CtrlOpcionesAvanzadasUg1"
        Me.CtrlOpcionesAvanzadasUg1.Size = New System.Drawing.Size(950, 31)
        Me.CtrlOpcionesAvanzadasUg1.TabIndex = 401
        Me.CtrlOpcionesAvanzadasUg1.TecladoEnDialogFiltros = False
        '
        'Subir
        '
        Me.Subir.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Subir.BackColor = System.Drawing.Color.Transparent
        Me.Subir.ConHover = True
        Me.Subir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Subir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.Subir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Subir.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaNaranjaArriba
        Me.Subir.Image = Nothing
        Me.Subir.Location = New System.Drawing.Point(956, 101)
        Me.Subir.Name = "Subir"
        Me.Subir.Size = New System.Drawing.Size(45, 52)
        Me.Subir.TabIndex = 401
        Me.Subir.Text = Nothing
        Me.Subir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bajar
        '
        Me.Bajar.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Bajar.BackColor = System.Drawing.Color.Transparent
        Me.Bajar.ConHover = True
        Me.Bajar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Bajar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.Bajar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bajar.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaNaranjaAbajo
        Me.Bajar.Image = Nothing
        Me.Bajar.Location = New System.Drawing.Point(956, 196)
        Me.Bajar.Name = "Bajar"
        Me.Bajar.Size = New System.Drawing.Size(45, 52)
        Me.Bajar.TabIndex = 402
        Me.Bajar.Text = Nothing
        Me.Bajar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBoxFiltros
        '
        Me.ListBoxFiltros.ItemHeight = 15
        Me.ListBoxFiltros.Location = New System.Drawing.Point(6, 15)
        Me.ListBoxFiltros.Name = "ListBoxFiltros"
        Me.ListBoxFiltros.ScrollAlwaysVisible = True
        Me.ListBoxFiltros.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBoxFiltros.Size = New System.Drawing.Size(220, 49)
        Me.ListBoxFiltros.TabIndex = 408
        '
        'GroupBoxFiltros
        '
        Me.GroupBoxFiltros.Controls.Add(Me.ListBoxFiltros)
        Me.GroupBoxFiltros.Location = New System.Drawing.Point(767, 6)
        Me.GroupBoxFiltros.Name = "GroupBoxFiltros"
        Me.GroupBoxFiltros.Size = New System.Drawing.Size(233, 75)
        Me.GroupBoxFiltros.TabIndex = 410
        Me.GroupBoxFiltros.TabStop = False
        Me.GroupBoxFiltros.Text = "Filtros Actuales"
        '
        'FlowLayoutBotonesGral
        '
        Me.FlowLayoutBotonesGral.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutBotonesGral.AutoSize = True
        Me.FlowLayoutBotonesGral.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutBotonesGral.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FlowLayoutBotonesGral.Controls.Add(Me.TellaNoBotonTecladoEnPantalla)
        Me.FlowLayoutBotonesGral.Controls.Add(Me.cmdSeleccionar)
        Me.FlowLayoutBotonesGral.Controls.Add(Me.cmdSalir)
        Me.FlowLayoutBotonesGral.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutBotonesGral.Location = New System.Drawing.Point(852, 105)
        Me.FlowLayoutBotonesGral.Name = "FlowLayoutBotonesGral"
        Me.FlowLayoutBotonesGral.Size = New System.Drawing.Size(151, 168)
        Me.FlowLayoutBotonesGral.TabIndex = 411
        '
        'TellaNoBotonTecladoEnPantalla
        '
        Me.TellaNoBotonTecladoEnPantalla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TellaNoBotonTecladoEnPantalla.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonTecladoEnPantalla.ConHover = True
        Me.TellaNoBotonTecladoEnPantalla.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonTecladoEnPantalla.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonTecladoEnPantalla.Icono = CapaRecursos.BotonNaranja.IconoBoton.No
        Me.TellaNoBotonTecladoEnPantalla.Image = Nothing
        Me.TellaNoBotonTecladoEnPantalla.Location = New System.Drawing.Point(5, 5)
        Me.TellaNoBotonTecladoEnPantalla.Margin = New System.Windows.Forms.Padding(5)
        Me.TellaNoBotonTecladoEnPantalla.Name = "TellaNoBotonTecladoEnPantalla"
        Me.TellaNoBotonTecladoEnPantalla.Size = New System.Drawing.Size(141, 46)
        Me.TellaNoBotonTecladoEnPantalla.TabIndex = 399
        Me.TellaNoBotonTecladoEnPantalla.Text = "Teclado en Pantalla"
        Me.TellaNoBotonTecladoEnPantalla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSeleccionar
        '
        Me.cmdSeleccionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSeleccionar.BackColor = System.Drawing.Color.Transparent
        Me.cmdSeleccionar.ConHover = True
        Me.cmdSeleccionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSeleccionar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSeleccionar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.cmdSeleccionar.Image = Nothing
        Me.cmdSeleccionar.Location = New System.Drawing.Point(5, 61)
        Me.cmdSeleccionar.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdSeleccionar.Name = "cmdSeleccionar"
        Me.cmdSeleccionar.Size = New System.Drawing.Size(141, 46)
        Me.cmdSeleccionar.TabIndex = 398
        Me.cmdSeleccionar.Text = "Seleccionar"
        Me.cmdSeleccionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSalir
        '
        Me.cmdSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSalir.BackColor = System.Drawing.Color.Transparent
        Me.cmdSalir.ConHover = True
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.cmdSalir.Image = Nothing
        Me.cmdSalir.Location = New System.Drawing.Point(5, 117)
        Me.cmdSalir.Margin = New System.Windows.Forms.Padding(5)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(141, 46)
        Me.cmdSalir.TabIndex = 82
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TellaNoBotonOpcionesAvanzadas
        '
        Me.TellaNoBotonOpcionesAvanzadas.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonOpcionesAvanzadas.ConHover = True
        Me.TellaNoBotonOpcionesAvanzadas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TellaNoBotonOpcionesAvanzadas.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.TellaNoBotonOpcionesAvanzadas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonOpcionesAvanzadas.Icono = CapaRecursos.BotonNaranja.IconoBoton.No
        Me.TellaNoBotonOpcionesAvanzadas.Image = Nothing
        Me.TellaNoBotonOpcionesAvanzadas.Location = New System.Drawing.Point(654, 24)
        Me.TellaNoBotonOpcionesAvanzadas.Name = "TellaNoBotonOpcionesAvanzadas"
        Me.TellaNoBotonOpcionesAvanzadas.Size = New System.Drawing.Size(107, 46)
        Me.TellaNoBotonOpcionesAvanzadas.TabIndex = 409
        Me.TellaNoBotonOpcionesAvanzadas.Text = "Opciones Avanzadas"
        Me.TellaNoBotonOpcionesAvanzadas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ZTecladoTactil1
        '
        Me.ZTecladoTactil1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZTecladoTactil1.BackColor = System.Drawing.SystemColors.Control
        Me.ZTecladoTactil1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ZTecladoTactil1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTecladoTactil1.Location = New System.Drawing.Point(60, 18)
        Me.ZTecladoTactil1.Name = "ZTecladoTactil1"
        Me.ZTecladoTactil1.Size = New System.Drawing.Size(728, 255)
        Me.ZTecladoTactil1.TabIndex = 405
        Me.ZTecladoTactil1.zColorFondoTitulo = System.Drawing.Color.White
        Me.ZTecladoTactil1.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.ZTecladoTactil1.zControlTexto = Me.txtBuscar
        Me.ZTecladoTactil1.zCursores = True
        Me.ZTecladoTactil1.zEntradaTexto = False
        Me.ZTecladoTactil1.zEnviarPulsacionToParentOwner = False
        Me.ZTecladoTactil1.zPosicionFija = True
        Me.ZTecladoTactil1.zTitulo = "Descripción Teclado"
        Me.ZTecladoTactil1.zVisualizarTitulo = False
        '
        'Derecha
        '
        Me.Derecha.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Derecha.BackColor = System.Drawing.Color.Transparent
        Me.Derecha.ConHover = True
        Me.Derecha.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Derecha.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.Derecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Derecha.Icono = CapaRecursos.BotonNaranja.IconoBoton.DerechaNaranja
        Me.Derecha.Image = Nothing
        Me.Derecha.Location = New System.Drawing.Point(949, 18)
        Me.Derecha.Name = "Derecha"
        Me.Derecha.Size = New System.Drawing.Size(49, 46)
        Me.Derecha.TabIndex = 404
        Me.Derecha.Text = Nothing
        Me.Derecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Izquierda
        '
        Me.Izquierda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Izquierda.BackColor = System.Drawing.Color.Transparent
        Me.Izquierda.ConHover = True
        Me.Izquierda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.Izquierda.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.Izquierda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Izquierda.Icono = CapaRecursos.BotonNaranja.IconoBoton.IzquierdaNaranja
        Me.Izquierda.Image = Nothing
        Me.Izquierda.Location = New System.Drawing.Point(857, 18)
        Me.Izquierda.Name = "Izquierda"
        Me.Izquierda.Size = New System.Drawing.Size(49, 46)
        Me.Izquierda.TabIndex = 403
        Me.Izquierda.Text = Nothing
        Me.Izquierda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TipoBusqueda
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.TipoBusqueda.Appearance = Appearance6
        Me.TipoBusqueda.BackColor = System.Drawing.Color.Transparent
        Me.TipoBusqueda.BloquearEdicion = False
        Me.TipoBusqueda.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoBusqueda.CheckedIndex = 1
        Me.TipoBusqueda.ItemAppearance = Appearance7
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Que empiece por"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Que contenga"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Que acabe por"
        Me.TipoBusqueda.Items.Add(ValueListItem1)
        Me.TipoBusqueda.Items.Add(ValueListItem2)
        Me.TipoBusqueda.Items.Add(ValueListItem3)
        Me.TipoBusqueda.ItemSpacingVertical = 5
        Me.TipoBusqueda.Location = New System.Drawing.Point(13, 17)
        Me.TipoBusqueda.Name = "TipoBusqueda"
        Me.TipoBusqueda.Size = New System.Drawing.Size(147, 59)
        Me.TipoBusqueda.TabIndex = 397
        Me.TipoBusqueda.Text = "Que contenga"
        Me.TipoBusqueda.ValueMember = "1"
        '
        'PanelCabecera
        '
        Me.PanelCabecera.Controls.Add(Me.TipoBusqueda)
        Me.PanelCabecera.Controls.Add(Me.cboClaves)
        Me.PanelCabecera.Controls.Add(Me.GroupBoxFiltros)
        Me.PanelCabecera.Controls.Add(Me.txtBuscar)
        Me.PanelCabecera.Controls.Add(Me.TellaNoBotonOpcionesAvanzadas)
        Me.PanelCabecera.Controls.Add(Me.Label2)
        Me.PanelCabecera.Controls.Add(Me.Label3)
        Me.PanelCabecera.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelCabecera.Location = New System.Drawing.Point(0, 0)
        Me.PanelCabecera.Name = "PanelCabecera"
        Me.PanelCabecera.Size = New System.Drawing.Size(1012, 94)
        Me.PanelCabecera.TabIndex = 412
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.Izquierda)
        Me.PanelPie.Controls.Add(Me.Derecha)
        Me.PanelPie.Controls.Add(Me.FlowLayoutBotonesGral)
        Me.PanelPie.Controls.Add(Me.ZTecladoTactil1)
        Me.PanelPie.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPie.Location = New System.Drawing.Point(0, 442)
        Me.PanelPie.Name = "PanelPie"
        Me.PanelPie.Size = New System.Drawing.Size(1012, 290)
        Me.PanelPie.TabIndex = 413
        '
        'zFormBuscador
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1012, 732)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "SelectorBuscador_zFormBuscador"
        Me.Text = "Consulta"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCentral.ResumeLayout(False)
        Me.PanelGridYOpciones.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFiltros.ResumeLayout(False)
        Me.FlowLayoutBotonesGral.ResumeLayout(False)
        CType(Me.TipoBusqueda, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCabecera.ResumeLayout(False)
        Me.PanelCabecera.PerformLayout()
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPie.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboClaves As System.Windows.Forms.ComboBox
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents BS As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdSalir As CapaRecursos.BotonNaranja
    Friend WithEvents TipoBusqueda As TellaNoEditorOption
    Friend WithEvents cmdSeleccionar As CapaRecursos.BotonNaranja
    Friend WithEvents Derecha As CapaRecursos.BotonNaranja
    Friend WithEvents Izquierda As CapaRecursos.BotonNaranja
    Friend WithEvents Bajar As CapaRecursos.BotonNaranja
    Friend WithEvents Subir As CapaRecursos.BotonNaranja
    Friend WithEvents ZTecladoTactil1 As zTecladoTactil
    Friend WithEvents PanelCentral As System.Windows.Forms.Panel
    Friend WithEvents ListBoxFiltros As System.Windows.Forms.ListBox
    Friend WithEvents TellaNoBotonOpcionesAvanzadas As CapaRecursos.BotonNaranja
    Friend WithEvents PanelGridYOpciones As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxFiltros As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutBotonesGral As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TellaNoBotonTecladoEnPantalla As CapaRecursos.BotonNaranja
    Friend WithEvents UG As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents CtrlOpcionesAvanzadasUg1 As CapaUtil.CtrlOpcionesAvanzadasUg
    Friend WithEvents PanelCabecera As System.Windows.Forms.Panel
    Friend WithEvents PanelPie As System.Windows.Forms.Panel
End Class
