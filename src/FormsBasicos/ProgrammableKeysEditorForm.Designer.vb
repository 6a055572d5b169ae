<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgrammableKeysEditorForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim CodigoTerminal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoTerminal")
        Dim Funcion As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Funcion")
        Dim FuncionInterna As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FuncionInterna")
        Dim Alt As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alt")
        Dim Ctrl As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ctrl")
        Dim Shift As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Shift")
        Dim KeyCode As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyCode")
        Dim Descripcion_NoVincul As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_NoVincul")
        Dim Descripcion_Teclas_NoVincul As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion_Teclas_NoVincul")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DsBotoneraConfigTeclas = New CapaDatos.DsBotoneraConfigTeclas()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodigoTerminalLabel1 = New System.Windows.Forms.Label()
        Me.BalanzaPcCheck = New System.Windows.Forms.CheckBox()
        Me.DetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BotoneraTPVConfigTeclasTellaNoGrid = New CapaUtil.TellaNoGrid()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CargarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GuardarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BorrarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SalirButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CtrlLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BorrarTeclaButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.AltLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CopiarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ValidationErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DsBotoneraConfigTeclas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BotoneraTPVConfigTeclasTellaNoGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(937, 719)
        '
        'DsBotoneraConfigTeclas
        '
        Me.DsBotoneraConfigTeclas.DataSetName = "DsBotoneraConfigTeclas"
        Me.DsBotoneraConfigTeclas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "BotoneraTPVConfigTeclas_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.DsBotoneraConfigTeclas
        '
        'CodigoTerminalLabel1
        '
        Me.CodigoTerminalLabel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodigoTerminalLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoTerminalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "CodigoTerminal", True))
        Me.CodigoTerminalLabel1.Location = New System.Drawing.Point(12, 28)
        Me.CodigoTerminalLabel1.Name = "CodigoTerminalLabel1"
        Me.CodigoTerminalLabel1.Size = New System.Drawing.Size(57, 23)
        Me.CodigoTerminalLabel1.TabIndex = 2
        '
        'BalanzaPcCheck
        '
        Me.BalanzaPcCheck.AutoSize = True
        Me.BalanzaPcCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BalanzaPcCheck.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.HeaderBindingSource, "EsBalanzaPC", True))
        Me.BalanzaPcCheck.Location = New System.Drawing.Point(128, 91)
        Me.BalanzaPcCheck.Name = "EsBalanzaPCCheck"
        Me.BalanzaPcCheck.Size = New System.Drawing.Size(90, 19)
        Me.BalanzaPcCheck.TabIndex = 6
        Me.BalanzaPcCheck.Text = "Balanza PC"
        Me.BalanzaPcCheck.UseVisualStyleBackColor = True
        '
        'DetailBindingSource
        '
        Me.DetailBindingSource.DataMember = "FK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera"
        Me.DetailBindingSource.DataSource = Me.HeaderBindingSource
        '
        'BotoneraTPVConfigTeclasTellaNoGrid
        '
        Me.BotoneraTPVConfigTeclasTellaNoGrid.ArribaAbajo = False
        Me.BotoneraTPVConfigTeclasTellaNoGrid.AsignarLayoutEdicion = True
        Me.BotoneraTPVConfigTeclasTellaNoGrid.AsignarLayoutLectura = False
        Me.BotoneraTPVConfigTeclasTellaNoGrid.BloquearEdicion = False
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DataSource = Me.DetailBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Appearance = Appearance3
        CodigoTerminal.Header.VisiblePosition = 0
        CodigoTerminal.Hidden = True
        Funcion.Header.VisiblePosition = 1
        Funcion.Hidden = True
        FuncionInterna.Header.VisiblePosition = 2
        FuncionInterna.Hidden = True
        Alt.Header.VisiblePosition = 3
        Alt.Hidden = True
        Ctrl.Header.VisiblePosition = 4
        Ctrl.Hidden = True
        Shift.Header.VisiblePosition = 5
        Shift.Hidden = True
        KeyCode.Header.VisiblePosition = 6
        KeyCode.Hidden = True
        Descripcion_NoVincul.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Descripcion_NoVincul.Header.Caption = "Botón TPV"
        Descripcion_NoVincul.Header.VisiblePosition = 7
        Descripcion_NoVincul.Width = 234
        Descripcion_Teclas_NoVincul.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Descripcion_Teclas_NoVincul.Header.Caption = "Tecla Programada"
        Descripcion_Teclas_NoVincul.Header.VisiblePosition = 8
        Descripcion_Teclas_NoVincul.Width = 266
        UltraGridBand1.Columns.AddRange(New Object() {CodigoTerminal, Funcion, FuncionInterna, Alt, Ctrl, Shift, KeyCode, Descripcion_NoVincul, Descripcion_Teclas_NoVincul})
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.FixedRowAppearance = Appearance2
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance9
        Me.BotoneraTPVConfigTeclasTellaNoGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.BotoneraTPVConfigTeclasTellaNoGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotoneraTPVConfigTeclasTellaNoGrid.Location = New System.Drawing.Point(6, 6)
        Me.BotoneraTPVConfigTeclasTellaNoGrid.Name = "BotoneraTPVConfigTeclasTellaNoGrid"
        Me.BotoneraTPVConfigTeclasTellaNoGrid.Size = New System.Drawing.Size(521, 695)
        Me.BotoneraTPVConfigTeclasTellaNoGrid.TabIndex = 7
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescripcionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescripcionLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeaderBindingSource, "Descripcion", True))
        Me.DescripcionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionLabel.Location = New System.Drawing.Point(12, 57)
        Me.DescripcionLabel.Name = "DescripcionLabel2"
        Me.DescripcionLabel.Size = New System.Drawing.Size(358, 23)
        Me.DescripcionLabel.TabIndex = 8
        Me.DescripcionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CargarButton
        '
        Me.CargarButton.Appearance = Appearance10
        Me.CargarButton.BackColor = System.Drawing.Color.Transparent
        Me.CargarButton.CausesValidation = False
        Me.CargarButton.ConHover = True
        Me.CargarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CargarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CargarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CargarButton.Image = Nothing
        Me.CargarButton.Location = New System.Drawing.Point(92, 125)
        Me.CargarButton.Name = "TellaNoBotonCargar"
        Me.CargarButton.PressedAppearance = Appearance10
        Me.CargarButton.Size = New System.Drawing.Size(201, 38)
        Me.CargarButton.TabIndex = 9
        Me.CargarButton.TabStop = False
        Me.CargarButton.Text = "Cargar"
        Me.CargarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CargarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GuardarButton
        '
        Me.GuardarButton.Appearance = Appearance12
        Me.GuardarButton.BackColor = System.Drawing.Color.Transparent
        Me.GuardarButton.CausesValidation = False
        Me.GuardarButton.ConHover = True
        Me.GuardarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.GuardarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuardarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.GuardarButton.Image = Nothing
        Me.GuardarButton.Location = New System.Drawing.Point(92, 172)
        Me.GuardarButton.Name = "TellaNoBotonGuardar"
        Me.GuardarButton.PressedAppearance = Appearance12
        Me.GuardarButton.Size = New System.Drawing.Size(201, 38)
        Me.GuardarButton.TabIndex = 10
        Me.GuardarButton.TabStop = False
        Me.GuardarButton.Text = "Guardar"
        Me.GuardarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GuardarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'BorrarButton
        '
        Me.BorrarButton.Appearance = Appearance13
        Me.BorrarButton.BackColor = System.Drawing.Color.Transparent
        Me.BorrarButton.CausesValidation = False
        Me.BorrarButton.ConHover = True
        Me.BorrarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BorrarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.BorrarButton.Image = Nothing
        Me.BorrarButton.Location = New System.Drawing.Point(92, 20)
        Me.BorrarButton.Name = "TellaNoBotonBorrar"
        Me.BorrarButton.PressedAppearance = Appearance13
        Me.BorrarButton.Size = New System.Drawing.Size(201, 38)
        Me.BorrarButton.TabIndex = 11
        Me.BorrarButton.TabStop = False
        Me.BorrarButton.Text = "Borrar"
        Me.BorrarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BorrarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SalirButton
        '
        Me.SalirButton.Appearance = Appearance14
        Me.SalirButton.BackColor = System.Drawing.Color.Transparent
        Me.SalirButton.CausesValidation = False
        Me.SalirButton.ConHover = True
        Me.SalirButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.SalirButton.Image = Nothing
        Me.SalirButton.Location = New System.Drawing.Point(91, 266)
        Me.SalirButton.Name = "TellaNoBotonSalir"
        Me.SalirButton.PressedAppearance = Appearance14
        Me.SalirButton.Size = New System.Drawing.Size(201, 38)
        Me.SalirButton.TabIndex = 12
        Me.SalirButton.TabStop = False
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalirButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'CtrlLabel
        '
        Me.CtrlLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CtrlLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CtrlLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CtrlLabel.Location = New System.Drawing.Point(32, 31)
        Me.CtrlLabel.Name = "LabelCtrl"
        Me.CtrlLabel.Size = New System.Drawing.Size(140, 23)
        Me.CtrlLabel.TabIndex = 13
        Me.CtrlLabel.Text = "Ctrl"
        Me.CtrlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.BorrarTeclaButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ShiftLabel)
        Me.GroupBox1.Controls.Add(Me.AltLabel)
        Me.GroupBox1.Controls.Add(Me.CtrlLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(377, 231)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Teclas Programables"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(206, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 23)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Escape"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BorrarTeclaButton
        '
        Me.BorrarTeclaButton.BackColor = System.Drawing.Color.Transparent
        Me.BorrarTeclaButton.CausesValidation = False
        Me.BorrarTeclaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarTeclaButton.Location = New System.Drawing.Point(89, 179)
        Me.BorrarTeclaButton.Name = "TellaNoBotonBorrarTecla"
        Me.BorrarTeclaButton.Size = New System.Drawing.Size(201, 38)
        Me.BorrarTeclaButton.TabIndex = 17
        Me.BorrarTeclaButton.TabStop = False
        Me.BorrarTeclaButton.Text = "Borrar Tecla"
        Me.BorrarTeclaButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(206, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 23)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "F12"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(206, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 23)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(206, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "F1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShiftLabel
        '
        Me.ShiftLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ShiftLabel.Location = New System.Drawing.Point(32, 97)
        Me.ShiftLabel.Name = "LabelShift"
        Me.ShiftLabel.Size = New System.Drawing.Size(140, 23)
        Me.ShiftLabel.TabIndex = 15
        Me.ShiftLabel.Text = "Shift"
        Me.ShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AltLabel
        '
        Me.AltLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AltLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.AltLabel.Location = New System.Drawing.Point(32, 64)
        Me.AltLabel.Name = "LabelAlt"
        Me.AltLabel.Size = New System.Drawing.Size(140, 23)
        Me.AltLabel.TabIndex = 14
        Me.AltLabel.Text = "ALT"
        Me.AltLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonsPanel)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(534, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 694)
        Me.Panel1.TabIndex = 15
        '
        'ButtonsPanel
        '
        Me.ButtonsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonsPanel.Controls.Add(Me.BorrarButton)
        Me.ButtonsPanel.Controls.Add(Me.AyudaButton)
        Me.ButtonsPanel.Controls.Add(Me.CargarButton)
        Me.ButtonsPanel.Controls.Add(Me.CopiarButton)
        Me.ButtonsPanel.Controls.Add(Me.GuardarButton)
        Me.ButtonsPanel.Controls.Add(Me.SalirButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(6, 370)
        Me.ButtonsPanel.Name = "Panel3"
        Me.ButtonsPanel.Size = New System.Drawing.Size(384, 324)
        Me.ButtonsPanel.TabIndex = 18
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance15
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.CausesValidation = False
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(91, 219)
        Me.AyudaButton.Name = "TellaNoBotonAyuda"
        Me.AyudaButton.PressedAppearance = Appearance15
        Me.AyudaButton.Size = New System.Drawing.Size(201, 38)
        Me.AyudaButton.TabIndex = 17
        Me.AyudaButton.TabStop = False
        Me.AyudaButton.Text = "Ayuda"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'CopiarButton
        '
        Me.CopiarButton.Appearance = Appearance16
        Me.CopiarButton.BackColor = System.Drawing.Color.Transparent
        Me.CopiarButton.CausesValidation = False
        Me.CopiarButton.ConHover = True
        Me.CopiarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopiarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopiarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.CopiarButton.Image = Nothing
        Me.CopiarButton.Location = New System.Drawing.Point(92, 67)
        Me.CopiarButton.Name = "TellaNoBotonCopiar"
        Me.CopiarButton.PressedAppearance = Appearance16
        Me.CopiarButton.Size = New System.Drawing.Size(201, 38)
        Me.CopiarButton.TabIndex = 16
        Me.CopiarButton.TabStop = False
        Me.CopiarButton.Text = "Copiar"
        Me.CopiarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopiarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CodigoTerminalLabel1)
        Me.GroupBox2.Controls.Add(Me.DescripcionLabel)
        Me.GroupBox2.Controls.Add(Me.BalanzaPcCheck)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 234)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(377, 126)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Terminal"
        '
        'ValidationErrorProvider
        '
        Me.ValidationErrorProvider.ContainerControl = Me
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.BotoneraTPVConfigTeclasTellaNoGrid)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(925, 707)
        Me.Panel2.TabIndex = 16
        '
        'ProgrammableKeysEditorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(937, 719)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FormEditorBotoneraTeclado"
        Me.Text = "CONFIGURACIÓN DE TECLAS PROGRAMABLES"
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DsBotoneraConfigTeclas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BotoneraTPVConfigTeclasTellaNoGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ValidationErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsBotoneraConfigTeclas As CapaDatos.DsBotoneraConfigTeclas
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoTerminalLabel1 As System.Windows.Forms.Label
    Friend WithEvents BalanzaPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BotoneraTPVConfigTeclasTellaNoGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CargarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GuardarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BorrarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SalirButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CtrlLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents AltLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BorrarTeclaButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CopiarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ValidationErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel

End Class
