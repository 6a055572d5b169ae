<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RapportTacForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RapportTAC", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_envio")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Terminal")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Datos")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ventas")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Compras")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inventarios")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedidos")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Local")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fabricacion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ComprobacionStock")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.BtnCargar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnBorrar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnAyuda = New CapaUtil.TellaNoBotonSinFoco()
        Me.BtnSalir = New CapaUtil.TellaNoBotonSinFoco()
        Me.GrpTerminales = New System.Windows.Forms.GroupBox()
        Me.BtnBuscarLocFinal = New CapaUtil.TellaNoBotonClick()
        Me.BtnBuscarTermFinal = New CapaUtil.TellaNoBotonClick()
        Me.BtnBuscarLocInicial = New CapaUtil.TellaNoBotonClick()
        Me.LblNomLocInicial = New System.Windows.Forms.Label()
        Me.BtnBuscarTermInicial = New CapaUtil.TellaNoBotonClick()
        Me.LocIniValue = New CapaUtil.TellaNoLabelFormat()
        Me.LblNomTerminalInicial = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TermInicialValue = New CapaUtil.TellaNoLabelFormat()
        Me.LblNomLocFinal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LocFinValue = New CapaUtil.TellaNoLabelFormat()
        Me.LblNomTerminalFinal = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TermFinalValue = New CapaUtil.TellaNoLabelFormat()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.GridRapport = New CapaUtil.TellaNoGrid()
        Me.BindingSourceRapport = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRapport = New CapaDatos_Comunicaciones.DsRapportTAC()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OptFechas = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.LblFechaInicial = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FechaFinalValue = New CapaUtil.TellaNoLabelFormat()
        Me.BtnBuscarFechaFinal = New CapaUtil.TellaNoBotonClick()
        Me.BtnBuscarFechaInicial = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GrpTerminales.SuspendLayout()
        CType(Me.GridRapport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceRapport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRapport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.OptFechas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BtnCargar)
        Me.PanelPie.Controls.Add(Me.BtnSalir)
        Me.PanelPie.Controls.Add(Me.BtnBorrar)
        Me.PanelPie.Controls.Add(Me.BtnAyuda)
        Me.PanelPie.Location = New System.Drawing.Point(0, 520)
        Me.PanelPie.Size = New System.Drawing.Size(839, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(839, 589)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'btn_cargar
        '
        Me.BtnCargar.Appearance = Appearance1
        Me.BtnCargar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCargar.ConHover = True
        Me.BtnCargar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCargar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCargar.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BtnCargar.Image = Nothing
        Me.BtnCargar.Location = New System.Drawing.Point(689, 14)
        Me.BtnCargar.Name = "btn_cargar"
        Me.BtnCargar.PressedAppearance = Appearance1
        Me.BtnCargar.Size = New System.Drawing.Size(125, 38)
        Me.BtnCargar.TabIndex = 14
        Me.BtnCargar.Text = "CARGAR"
        Me.BtnCargar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnCargar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btn_borrar
        '
        Me.BtnBorrar.Appearance = Appearance2
        Me.BtnBorrar.BackColor = System.Drawing.Color.Transparent
        Me.BtnBorrar.ConHover = True
        Me.BtnBorrar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnBorrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBorrar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.BtnBorrar.Image = Nothing
        Me.BtnBorrar.Location = New System.Drawing.Point(467, 14)
        Me.BtnBorrar.Name = "btn_borrar"
        Me.BtnBorrar.PressedAppearance = Appearance2
        Me.BtnBorrar.Size = New System.Drawing.Size(125, 38)
        Me.BtnBorrar.TabIndex = 13
        Me.BtnBorrar.Text = "BORRAR"
        Me.BtnBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnBorrar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'btn_ayuda
        '
        Me.BtnAyuda.Appearance = Appearance3
        Me.BtnAyuda.BackColor = System.Drawing.Color.Transparent
        Me.BtnAyuda.ConHover = True
        Me.BtnAyuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAyuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAyuda.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.BtnAyuda.Image = Nothing
        Me.BtnAyuda.Location = New System.Drawing.Point(245, 14)
        Me.BtnAyuda.Name = "btn_ayuda"
        Me.BtnAyuda.PressedAppearance = Appearance3
        Me.BtnAyuda.Size = New System.Drawing.Size(125, 38)
        Me.BtnAyuda.TabIndex = 12
        Me.BtnAyuda.Text = "AYUDA"
        Me.BtnAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnAyuda.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'btn_salir
        '
        Me.BtnSalir.Appearance = Appearance4
        Me.BtnSalir.BackColor = System.Drawing.Color.Transparent
        Me.BtnSalir.ConHover = True
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.BtnSalir.Image = Nothing
        Me.BtnSalir.Location = New System.Drawing.Point(23, 14)
        Me.BtnSalir.Name = "btn_salir"
        Me.BtnSalir.PressedAppearance = Appearance4
        Me.BtnSalir.Size = New System.Drawing.Size(125, 38)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.Text = "SALIR"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtnSalir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'gp_terminales
        '
        Me.GrpTerminales.BackColor = System.Drawing.Color.White
        Me.GrpTerminales.Controls.Add(Me.BtnBuscarLocFinal)
        Me.GrpTerminales.Controls.Add(Me.BtnBuscarTermFinal)
        Me.GrpTerminales.Controls.Add(Me.BtnBuscarLocInicial)
        Me.GrpTerminales.Controls.Add(Me.LblNomLocInicial)
        Me.GrpTerminales.Controls.Add(Me.BtnBuscarTermInicial)
        Me.GrpTerminales.Controls.Add(Me.LocIniValue)
        Me.GrpTerminales.Controls.Add(Me.LblNomTerminalInicial)
        Me.GrpTerminales.Controls.Add(Me.Label3)
        Me.GrpTerminales.Controls.Add(Me.TermInicialValue)
        Me.GrpTerminales.Controls.Add(Me.LblNomLocFinal)
        Me.GrpTerminales.Controls.Add(Me.Label4)
        Me.GrpTerminales.Controls.Add(Me.LocFinValue)
        Me.GrpTerminales.Controls.Add(Me.LblNomTerminalFinal)
        Me.GrpTerminales.Controls.Add(Me.Label7)
        Me.GrpTerminales.Controls.Add(Me.TermFinalValue)
        Me.GrpTerminales.Controls.Add(Me.LblTerminal)
        Me.GrpTerminales.Location = New System.Drawing.Point(253, 3)
        Me.GrpTerminales.Name = "gp_terminales"
        Me.GrpTerminales.Size = New System.Drawing.Size(553, 215)
        Me.GrpTerminales.TabIndex = 74
        Me.GrpTerminales.TabStop = False
        '
        'BuscarLoc2
        '
        Me.BtnBuscarLocFinal.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarLocFinal.CausesValidation = False
        Me.BtnBuscarLocFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarLocFinal.Location = New System.Drawing.Point(195, 166)
        Me.BtnBuscarLocFinal.Name = "BuscarLoc2"
        Me.BtnBuscarLocFinal.Size = New System.Drawing.Size(42, 23)
        Me.BtnBuscarLocFinal.TabIndex = 65
        Me.BtnBuscarLocFinal.TabStop = False
        Me.BtnBuscarLocFinal.Tag = "2"
        Me.BtnBuscarLocFinal.Text = ". . ."
        Me.BtnBuscarLocFinal.UseVisualStyleBackColor = True
        '
        'BuscarTerm2
        '
        Me.BtnBuscarTermFinal.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarTermFinal.CausesValidation = False
        Me.BtnBuscarTermFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarTermFinal.Location = New System.Drawing.Point(194, 64)
        Me.BtnBuscarTermFinal.Name = "BuscarTerm2"
        Me.BtnBuscarTermFinal.Size = New System.Drawing.Size(42, 23)
        Me.BtnBuscarTermFinal.TabIndex = 57
        Me.BtnBuscarTermFinal.TabStop = False
        Me.BtnBuscarTermFinal.Tag = "2"
        Me.BtnBuscarTermFinal.Text = ". . ."
        Me.BtnBuscarTermFinal.UseVisualStyleBackColor = True
        '
        'BuscarLoc1
        '
        Me.BtnBuscarLocInicial.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarLocInicial.CausesValidation = False
        Me.BtnBuscarLocInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarLocInicial.Location = New System.Drawing.Point(194, 127)
        Me.BtnBuscarLocInicial.Name = "BuscarLoc1"
        Me.BtnBuscarLocInicial.Size = New System.Drawing.Size(42, 23)
        Me.BtnBuscarLocInicial.TabIndex = 64
        Me.BtnBuscarLocInicial.TabStop = False
        Me.BtnBuscarLocInicial.Tag = "1"
        Me.BtnBuscarLocInicial.Text = ". . ."
        Me.BtnBuscarLocInicial.UseVisualStyleBackColor = True
        '
        'NomLocIni
        '
        Me.LblNomLocInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomLocInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNomLocInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomLocInicial.Location = New System.Drawing.Point(242, 127)
        Me.LblNomLocInicial.Name = "NomLocIni"
        Me.LblNomLocInicial.Size = New System.Drawing.Size(292, 23)
        Me.LblNomLocInicial.TabIndex = 68
        Me.LblNomLocInicial.Text = "12345"
        Me.LblNomLocInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BuscarTerm1
        '
        Me.BtnBuscarTermInicial.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarTermInicial.CausesValidation = False
        Me.BtnBuscarTermInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarTermInicial.Location = New System.Drawing.Point(194, 25)
        Me.BtnBuscarTermInicial.Name = "BuscarTerm1"
        Me.BtnBuscarTermInicial.Size = New System.Drawing.Size(42, 23)
        Me.BtnBuscarTermInicial.TabIndex = 56
        Me.BtnBuscarTermInicial.TabStop = False
        Me.BtnBuscarTermInicial.Tag = "1"
        Me.BtnBuscarTermInicial.Text = ". . ."
        Me.BtnBuscarTermInicial.UseVisualStyleBackColor = True
        '
        'LocIni
        '
        Me.LocIniValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LocIniValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocIniValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocIniValue.Location = New System.Drawing.Point(125, 127)
        Me.LocIniValue.Name = "LocIni"
        Me.LocIniValue.Size = New System.Drawing.Size(63, 23)
        Me.LocIniValue.TabIndex = 67
        Me.LocIniValue.Text = "12345"
        Me.LocIniValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocIniValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.LocIniValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'NomTerminalInicial
        '
        Me.LblNomTerminalInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomTerminalInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNomTerminalInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomTerminalInicial.Location = New System.Drawing.Point(242, 26)
        Me.LblNomTerminalInicial.Name = "NomTerminalInicial"
        Me.LblNomTerminalInicial.Size = New System.Drawing.Size(292, 23)
        Me.LblNomTerminalInicial.TabIndex = 60
        Me.LblNomTerminalInicial.Text = "12345"
        Me.LblNomTerminalInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 23)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Local Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TermInicial
        '
        Me.TermInicialValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TermInicialValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TermInicialValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermInicialValue.Location = New System.Drawing.Point(124, 25)
        Me.TermInicialValue.Name = "TermInicial"
        Me.TermInicialValue.Size = New System.Drawing.Size(64, 23)
        Me.TermInicialValue.TabIndex = 59
        Me.TermInicialValue.Text = "12345"
        Me.TermInicialValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TermInicialValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.TermInicialValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'NomLocFin
        '
        Me.LblNomLocFinal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomLocFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNomLocFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomLocFinal.Location = New System.Drawing.Point(242, 166)
        Me.LblNomLocFinal.Name = "NomLocFin"
        Me.LblNomLocFinal.Size = New System.Drawing.Size(292, 23)
        Me.LblNomLocFinal.TabIndex = 63
        Me.LblNomLocFinal.Text = "12345"
        Me.LblNomLocFinal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 23)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Terminal Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LocFin
        '
        Me.LocFinValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LocFinValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocFinValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocFinValue.Location = New System.Drawing.Point(125, 166)
        Me.LocFinValue.Name = "LocFin"
        Me.LocFinValue.Size = New System.Drawing.Size(64, 23)
        Me.LocFinValue.TabIndex = 62
        Me.LocFinValue.Text = "12345"
        Me.LocFinValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocFinValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.LocFinValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'NomTerminalFinal
        '
        Me.LblNomTerminalFinal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNomTerminalFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNomTerminalFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNomTerminalFinal.Location = New System.Drawing.Point(242, 64)
        Me.LblNomTerminalFinal.Name = "NomTerminalFinal"
        Me.LblNomTerminalFinal.Size = New System.Drawing.Size(292, 23)
        Me.LblNomTerminalFinal.TabIndex = 55
        Me.LblNomTerminalFinal.Text = "12345"
        Me.LblNomTerminalFinal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 23)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Local Final"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TermFinal
        '
        Me.TermFinalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TermFinalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TermFinalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermFinalValue.Location = New System.Drawing.Point(125, 64)
        Me.TermFinalValue.Name = "TermFinal"
        Me.TermFinalValue.Size = New System.Drawing.Size(63, 23)
        Me.TermFinalValue.TabIndex = 54
        Me.TermFinalValue.Text = "12345"
        Me.TermFinalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TermFinalValue.Value = New Decimal(New Integer() {12345, 0, 0, 0})
        Me.TermFinalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblTerminal
        '
        Me.LblTerminal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(9, 64)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(110, 23)
        Me.LblTerminal.TabIndex = 53
        Me.LblTerminal.Text = "Terminal Final"
        Me.LblTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ug_RapportTAC
        '
        Me.GridRapport.ArribaAbajo = False
        Me.GridRapport.AsignarLayoutEdicion = False
        Me.GridRapport.AsignarLayoutLectura = True
        Me.GridRapport.BloquearEdicion = False
        Me.GridRapport.DataSource = Me.BindingSourceRapport
        UltraGridColumn1.Header.Caption = "Nº Envío"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.Caption = "Fecha Sistema"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.Caption = "Terminal"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.Caption = "Fecha Datos"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.Caption = "Pedidos a Central"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.Caption = "Local"
        UltraGridColumn10.Header.VisiblePosition = 11
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn12.Header.VisiblePosition = 10
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.GridRapport.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridRapport.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRapport.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.GridRapport.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GridRapport.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.GridRapport.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.GridRapport.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.GridRapport.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.GridRapport.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.GridRapport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridRapport.Location = New System.Drawing.Point(11, 224)
        Me.GridRapport.Name = "ug_RapportTAC"
        Me.GridRapport.Size = New System.Drawing.Size(795, 264)
        Me.GridRapport.TabIndex = 75
        '
        'RapportTACBindingSource
        '
        Me.BindingSourceRapport.DataMember = "RapportTAC"
        Me.BindingSourceRapport.DataSource = Me.DataSetRapport
        '
        'DsRapportTAC
        '
        Me.DataSetRapport.DataSetName = "DsRapportTAC"
        Me.DataSetRapport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.OptFechas)
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.LblFechaInicial)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FechaFinalValue)
        Me.GroupBox1.Controls.Add(Me.BtnBuscarFechaFinal)
        Me.GroupBox1.Controls.Add(Me.BtnBuscarFechaInicial)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 215)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        '
        'uopt_fechas
        '
        Me.OptFechas.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OptFechas.CheckedIndex = 0
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.OptFechas.ItemAppearance = Appearance10
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Fecha de Envío"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Fecha de los Datos"
        Me.OptFechas.Items.Add(ValueListItem1)
        Me.OptFechas.Items.Add(ValueListItem2)
        Me.OptFechas.ItemSpacingVertical = 7
        Me.OptFechas.Location = New System.Drawing.Point(18, 30)
        Me.OptFechas.Name = "uopt_fechas"
        Me.OptFechas.Size = New System.Drawing.Size(170, 57)
        Me.OptFechas.TabIndex = 68
        Me.OptFechas.Text = "Fecha de Envío"
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(92, 129)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 63
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblFecha
        '
        Me.LblFechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaInicial.Location = New System.Drawing.Point(7, 129)
        Me.LblFechaInicial.Name = "LblFecha"
        Me.LblFechaInicial.Size = New System.Drawing.Size(79, 23)
        Me.LblFechaInicial.TabIndex = 62
        Me.LblFechaInicial.Text = "Fecha Inicial"
        Me.LblFechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 23)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Fecha Final"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FechaFinal
        '
        Me.FechaFinalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaFinalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaFinalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinalValue.Location = New System.Drawing.Point(92, 168)
        Me.FechaFinalValue.Name = "FechaFinal"
        Me.FechaFinalValue.Size = New System.Drawing.Size(84, 23)
        Me.FechaFinalValue.TabIndex = 67
        Me.FechaFinalValue.Text = "99/99/9999"
        Me.FechaFinalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaFinalValue.Value = "99/99/9999"
        Me.FechaFinalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarFec2
        '
        Me.BtnBuscarFechaFinal.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarFechaFinal.CausesValidation = False
        Me.BtnBuscarFechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarFechaFinal.Location = New System.Drawing.Point(182, 168)
        Me.BtnBuscarFechaFinal.Name = "BuscarFec2"
        Me.BtnBuscarFechaFinal.Size = New System.Drawing.Size(46, 23)
        Me.BtnBuscarFechaFinal.TabIndex = 65
        Me.BtnBuscarFechaFinal.TabStop = False
        Me.BtnBuscarFechaFinal.Tag = "2"
        Me.BtnBuscarFechaFinal.Text = ". . ."
        Me.BtnBuscarFechaFinal.UseVisualStyleBackColor = True
        '
        'BuscarFec1
        '
        Me.BtnBuscarFechaInicial.BackColor = System.Drawing.Color.Transparent
        Me.BtnBuscarFechaInicial.CausesValidation = False
        Me.BtnBuscarFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscarFechaInicial.Location = New System.Drawing.Point(182, 129)
        Me.BtnBuscarFechaInicial.Name = "BuscarFec1"
        Me.BtnBuscarFechaInicial.Size = New System.Drawing.Size(46, 23)
        Me.BtnBuscarFechaInicial.TabIndex = 64
        Me.BtnBuscarFechaInicial.TabStop = False
        Me.BtnBuscarFechaInicial.Tag = "1"
        Me.BtnBuscarFechaInicial.Text = ". . ."
        Me.BtnBuscarFechaInicial.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GrpTerminales)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GridRapport)
        Me.Panel1.Location = New System.Drawing.Point(11, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 501)
        Me.Panel1.TabIndex = 77
        '
        'FormRapportTAC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 589)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormRapportTAC"
        Me.ShowInTaskbar = False
        Me.Text = "RAPPORT DE ENVÍO DE TERMINAL A CENTRAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GrpTerminales.ResumeLayout(False)
        CType(Me.GridRapport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceRapport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRapport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.OptFechas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnBuscarFechaFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnBuscarFechaInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaFinalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LblFechaInicial As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCargar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnBorrar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnAyuda As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BtnSalir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GrpTerminales As System.Windows.Forms.GroupBox
    Friend WithEvents OptFechas As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents BtnBuscarTermFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnBuscarTermInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNomTerminalInicial As System.Windows.Forms.Label
    Friend WithEvents TermInicialValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblNomTerminalFinal As System.Windows.Forms.Label
    Friend WithEvents TermFinalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents BtnBuscarLocFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnBuscarLocInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNomLocInicial As System.Windows.Forms.Label
    Friend WithEvents LocIniValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblNomLocFinal As System.Windows.Forms.Label
    Friend WithEvents LocFinValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataSetRapport As CapaDatos_Comunicaciones.DsRapportTAC
    Friend WithEvents BindingSourceRapport As System.Windows.Forms.BindingSource
    Friend WithEvents GridRapport As CapaUtil.TellaNoGrid
    Friend WithEvents Panel1 As Panel
End Class
