<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrequentClientsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ItemsPanel = New System.Windows.Forms.Panel()
        Me.OptionKey24 = New CapaUtil.zLaTecla()
        Me.OptionKey22 = New CapaUtil.zLaTecla()
        Me.OptionKey23 = New CapaUtil.zLaTecla()
        Me.OptionKey21 = New CapaUtil.zLaTecla()
        Me.OptionKey19 = New CapaUtil.zLaTecla()
        Me.OptionKey20 = New CapaUtil.zLaTecla()
        Me.OptionKey18 = New CapaUtil.zLaTecla()
        Me.OptionKey16 = New CapaUtil.zLaTecla()
        Me.OptionKey17 = New CapaUtil.zLaTecla()
        Me.OptionKey15 = New CapaUtil.zLaTecla()
        Me.OptionKey13 = New CapaUtil.zLaTecla()
        Me.OptionKey14 = New CapaUtil.zLaTecla()
        Me.OptionKey12 = New CapaUtil.zLaTecla()
        Me.OptionKey10 = New CapaUtil.zLaTecla()
        Me.OptionKey11 = New CapaUtil.zLaTecla()
        Me.OptionKey9 = New CapaUtil.zLaTecla()
        Me.OptionKey7 = New CapaUtil.zLaTecla()
        Me.OptionKey8 = New CapaUtil.zLaTecla()
        Me.OptionKey6 = New CapaUtil.zLaTecla()
        Me.OptionKey4 = New CapaUtil.zLaTecla()
        Me.OptionKey5 = New CapaUtil.zLaTecla()
        Me.OptionKey3 = New CapaUtil.zLaTecla()
        Me.OptionKey1 = New CapaUtil.zLaTecla()
        Me.OptionKey2 = New CapaUtil.zLaTecla()
        Me.FunctionButton4 = New CapaRecursos.BotonNaranja()
        Me.FunctionButton1 = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.OtherClientsButton = New CapaRecursos.BotonNaranja()
        Me.SortGroupBox = New System.Windows.Forms.GroupBox()
        Me.AliasSortButton = New CapaUtil.TellaNoBotonClick()
        Me.NameSortButton = New CapaUtil.TellaNoBotonClick()
        Me.CodeSortButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ItemsPanel.SuspendLayout()
        Me.SortGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.FunctionButton4)
        Me.PanelPie.Controls.Add(Me.FunctionButton1)
        Me.PanelPie.Controls.Add(Me.SortGroupBox)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.OtherClientsButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 463)
        Me.PanelPie.Size = New System.Drawing.Size(779, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ItemsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(779, 532)
        Me.PanelPpal.Controls.SetChildIndex(Me.ItemsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.ItemsPanel.BackColor = System.Drawing.Color.White
        Me.ItemsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemsPanel.Controls.Add(Me.OptionKey24)
        Me.ItemsPanel.Controls.Add(Me.OptionKey22)
        Me.ItemsPanel.Controls.Add(Me.OptionKey23)
        Me.ItemsPanel.Controls.Add(Me.OptionKey21)
        Me.ItemsPanel.Controls.Add(Me.OptionKey19)
        Me.ItemsPanel.Controls.Add(Me.OptionKey20)
        Me.ItemsPanel.Controls.Add(Me.OptionKey18)
        Me.ItemsPanel.Controls.Add(Me.OptionKey16)
        Me.ItemsPanel.Controls.Add(Me.OptionKey17)
        Me.ItemsPanel.Controls.Add(Me.OptionKey15)
        Me.ItemsPanel.Controls.Add(Me.OptionKey13)
        Me.ItemsPanel.Controls.Add(Me.OptionKey14)
        Me.ItemsPanel.Controls.Add(Me.OptionKey12)
        Me.ItemsPanel.Controls.Add(Me.OptionKey10)
        Me.ItemsPanel.Controls.Add(Me.OptionKey11)
        Me.ItemsPanel.Controls.Add(Me.OptionKey9)
        Me.ItemsPanel.Controls.Add(Me.OptionKey7)
        Me.ItemsPanel.Controls.Add(Me.OptionKey8)
        Me.ItemsPanel.Controls.Add(Me.OptionKey6)
        Me.ItemsPanel.Controls.Add(Me.OptionKey4)
        Me.ItemsPanel.Controls.Add(Me.OptionKey5)
        Me.ItemsPanel.Controls.Add(Me.OptionKey3)
        Me.ItemsPanel.Controls.Add(Me.OptionKey1)
        Me.ItemsPanel.Controls.Add(Me.OptionKey2)
        Me.ItemsPanel.Location = New System.Drawing.Point(6, 6)
        Me.ItemsPanel.Name = "Panel2"
        Me.ItemsPanel.Size = New System.Drawing.Size(766, 451)
        Me.ItemsPanel.TabIndex = 16
        '
        'Opc24
        '
        Me.OptionKey24.AnguloGradiente = 90.0!
        Me.OptionKey24.BordeExterno = 1
        Me.OptionKey24.BordeInterno = 0
        Me.OptionKey24.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey24.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey24.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey24.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey24.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey24.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey24.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey24.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey24.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey24.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey24.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey24.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey24.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey24.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey24.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey24.Location = New System.Drawing.Point(510, 395)
        Me.OptionKey24.Name = "Opc24"
        Me.OptionKey24.Radio = 0
        Me.OptionKey24.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey24.TabIndex = 0
        Me.OptionKey24.TabStop = False
        Me.OptionKey24.TamanyoSombra = 1
        Me.OptionKey24.TextoCadenaLimite = "CANCELARR"
        '
        'Opc22
        '
        Me.OptionKey22.AnguloGradiente = 90.0!
        Me.OptionKey22.BordeExterno = 1
        Me.OptionKey22.BordeInterno = 0
        Me.OptionKey22.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey22.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey22.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey22.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey22.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey22.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey22.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey22.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey22.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey22.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey22.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey22.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey22.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey22.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey22.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey22.Location = New System.Drawing.Point(3, 395)
        Me.OptionKey22.Name = "Opc22"
        Me.OptionKey22.Radio = 0
        Me.OptionKey22.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey22.TabIndex = 0
        Me.OptionKey22.TabStop = False
        Me.OptionKey22.TamanyoSombra = 1
        Me.OptionKey22.TextoCadenaLimite = "CANCELARR"
        '
        'Opc23
        '
        Me.OptionKey23.AnguloGradiente = 90.0!
        Me.OptionKey23.BordeExterno = 1
        Me.OptionKey23.BordeInterno = 0
        Me.OptionKey23.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey23.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey23.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey23.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey23.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey23.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey23.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey23.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey23.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey23.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey23.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey23.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey23.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey23.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey23.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey23.Location = New System.Drawing.Point(256, 395)
        Me.OptionKey23.Name = "Opc23"
        Me.OptionKey23.Radio = 0
        Me.OptionKey23.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey23.TabIndex = 0
        Me.OptionKey23.TabStop = False
        Me.OptionKey23.TamanyoSombra = 1
        Me.OptionKey23.TextoCadenaLimite = "CANCELARR"
        '
        'Opc21
        '
        Me.OptionKey21.AnguloGradiente = 90.0!
        Me.OptionKey21.BordeExterno = 1
        Me.OptionKey21.BordeInterno = 0
        Me.OptionKey21.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey21.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey21.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey21.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey21.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey21.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey21.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey21.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey21.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey21.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey21.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey21.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey21.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey21.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey21.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey21.Location = New System.Drawing.Point(510, 339)
        Me.OptionKey21.Name = "Opc21"
        Me.OptionKey21.Radio = 0
        Me.OptionKey21.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey21.TabIndex = 0
        Me.OptionKey21.TabStop = False
        Me.OptionKey21.TamanyoSombra = 1
        Me.OptionKey21.TextoCadenaLimite = "CANCELARR"
        '
        'Opc19
        '
        Me.OptionKey19.AnguloGradiente = 90.0!
        Me.OptionKey19.BordeExterno = 1
        Me.OptionKey19.BordeInterno = 0
        Me.OptionKey19.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey19.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey19.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey19.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey19.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey19.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey19.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey19.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey19.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey19.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey19.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey19.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey19.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey19.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey19.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey19.Location = New System.Drawing.Point(3, 339)
        Me.OptionKey19.Name = "Opc19"
        Me.OptionKey19.Radio = 0
        Me.OptionKey19.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey19.TabIndex = 0
        Me.OptionKey19.TabStop = False
        Me.OptionKey19.TamanyoSombra = 1
        Me.OptionKey19.TextoCadenaLimite = "CANCELARR"
        '
        'Opc20
        '
        Me.OptionKey20.AnguloGradiente = 90.0!
        Me.OptionKey20.BordeExterno = 1
        Me.OptionKey20.BordeInterno = 0
        Me.OptionKey20.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey20.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey20.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey20.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey20.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey20.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey20.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey20.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey20.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey20.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey20.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey20.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey20.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey20.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey20.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey20.Location = New System.Drawing.Point(256, 339)
        Me.OptionKey20.Name = "Opc20"
        Me.OptionKey20.Radio = 0
        Me.OptionKey20.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey20.TabIndex = 0
        Me.OptionKey20.TabStop = False
        Me.OptionKey20.TamanyoSombra = 1
        Me.OptionKey20.TextoCadenaLimite = "CANCELARR"
        '
        'Opc18
        '
        Me.OptionKey18.AnguloGradiente = 90.0!
        Me.OptionKey18.BordeExterno = 1
        Me.OptionKey18.BordeInterno = 0
        Me.OptionKey18.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey18.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey18.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey18.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey18.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey18.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey18.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey18.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey18.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey18.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey18.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey18.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey18.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey18.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey18.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey18.Location = New System.Drawing.Point(510, 283)
        Me.OptionKey18.Name = "Opc18"
        Me.OptionKey18.Radio = 0
        Me.OptionKey18.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey18.TabIndex = 0
        Me.OptionKey18.TabStop = False
        Me.OptionKey18.TamanyoSombra = 1
        Me.OptionKey18.TextoCadenaLimite = "CANCELARR"
        '
        'Opc16
        '
        Me.OptionKey16.AnguloGradiente = 90.0!
        Me.OptionKey16.BordeExterno = 1
        Me.OptionKey16.BordeInterno = 0
        Me.OptionKey16.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey16.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey16.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey16.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey16.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey16.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey16.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey16.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey16.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey16.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey16.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey16.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey16.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey16.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey16.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey16.Location = New System.Drawing.Point(3, 283)
        Me.OptionKey16.Name = "Opc16"
        Me.OptionKey16.Radio = 0
        Me.OptionKey16.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey16.TabIndex = 0
        Me.OptionKey16.TabStop = False
        Me.OptionKey16.TamanyoSombra = 1
        Me.OptionKey16.TextoCadenaLimite = "CANCELARR"
        '
        'Opc17
        '
        Me.OptionKey17.AnguloGradiente = 90.0!
        Me.OptionKey17.BordeExterno = 1
        Me.OptionKey17.BordeInterno = 0
        Me.OptionKey17.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey17.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey17.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey17.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey17.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey17.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey17.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey17.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey17.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey17.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey17.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey17.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey17.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey17.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey17.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey17.Location = New System.Drawing.Point(256, 283)
        Me.OptionKey17.Name = "Opc17"
        Me.OptionKey17.Radio = 0
        Me.OptionKey17.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey17.TabIndex = 0
        Me.OptionKey17.TabStop = False
        Me.OptionKey17.TamanyoSombra = 1
        Me.OptionKey17.TextoCadenaLimite = "CANCELARR"
        '
        'Opc15
        '
        Me.OptionKey15.AnguloGradiente = 90.0!
        Me.OptionKey15.BordeExterno = 1
        Me.OptionKey15.BordeInterno = 0
        Me.OptionKey15.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey15.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey15.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey15.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey15.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey15.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey15.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey15.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey15.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey15.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey15.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey15.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey15.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey15.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey15.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey15.Location = New System.Drawing.Point(510, 227)
        Me.OptionKey15.Name = "Opc15"
        Me.OptionKey15.Radio = 0
        Me.OptionKey15.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey15.TabIndex = 0
        Me.OptionKey15.TabStop = False
        Me.OptionKey15.TamanyoSombra = 1
        Me.OptionKey15.TextoCadenaLimite = "CANCELARR"
        '
        'Opc13
        '
        Me.OptionKey13.AnguloGradiente = 90.0!
        Me.OptionKey13.BordeExterno = 1
        Me.OptionKey13.BordeInterno = 0
        Me.OptionKey13.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey13.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey13.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey13.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey13.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey13.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey13.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey13.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey13.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey13.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey13.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey13.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey13.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey13.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey13.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey13.Location = New System.Drawing.Point(3, 227)
        Me.OptionKey13.Name = "Opc13"
        Me.OptionKey13.Radio = 0
        Me.OptionKey13.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey13.TabIndex = 0
        Me.OptionKey13.TabStop = False
        Me.OptionKey13.TamanyoSombra = 1
        Me.OptionKey13.TextoCadenaLimite = "CANCELARR"
        '
        'Opc14
        '
        Me.OptionKey14.AnguloGradiente = 90.0!
        Me.OptionKey14.BordeExterno = 1
        Me.OptionKey14.BordeInterno = 0
        Me.OptionKey14.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey14.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey14.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey14.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey14.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey14.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey14.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey14.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey14.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey14.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey14.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey14.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey14.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey14.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey14.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey14.Location = New System.Drawing.Point(256, 227)
        Me.OptionKey14.Name = "Opc14"
        Me.OptionKey14.Radio = 0
        Me.OptionKey14.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey14.TabIndex = 0
        Me.OptionKey14.TabStop = False
        Me.OptionKey14.TamanyoSombra = 1
        Me.OptionKey14.TextoCadenaLimite = "CANCELARR"
        '
        'Opc12
        '
        Me.OptionKey12.AnguloGradiente = 90.0!
        Me.OptionKey12.BordeExterno = 1
        Me.OptionKey12.BordeInterno = 0
        Me.OptionKey12.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey12.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey12.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey12.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey12.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey12.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey12.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey12.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey12.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey12.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey12.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey12.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey12.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey12.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey12.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey12.Location = New System.Drawing.Point(510, 171)
        Me.OptionKey12.Name = "Opc12"
        Me.OptionKey12.Radio = 0
        Me.OptionKey12.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey12.TabIndex = 0
        Me.OptionKey12.TabStop = False
        Me.OptionKey12.TamanyoSombra = 1
        Me.OptionKey12.TextoCadenaLimite = "CANCELARR"
        '
        'Opc10
        '
        Me.OptionKey10.AnguloGradiente = 90.0!
        Me.OptionKey10.BordeExterno = 1
        Me.OptionKey10.BordeInterno = 0
        Me.OptionKey10.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey10.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey10.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey10.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey10.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey10.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey10.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey10.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey10.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey10.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey10.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey10.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey10.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey10.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey10.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey10.Location = New System.Drawing.Point(3, 171)
        Me.OptionKey10.Name = "Opc10"
        Me.OptionKey10.Radio = 0
        Me.OptionKey10.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey10.TabIndex = 0
        Me.OptionKey10.TabStop = False
        Me.OptionKey10.TamanyoSombra = 1
        Me.OptionKey10.TextoCadenaLimite = "CANCELARR"
        '
        'Opc11
        '
        Me.OptionKey11.AnguloGradiente = 90.0!
        Me.OptionKey11.BordeExterno = 1
        Me.OptionKey11.BordeInterno = 0
        Me.OptionKey11.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey11.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey11.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey11.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey11.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey11.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey11.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey11.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey11.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey11.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey11.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey11.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey11.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey11.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey11.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey11.Location = New System.Drawing.Point(256, 171)
        Me.OptionKey11.Name = "Opc11"
        Me.OptionKey11.Radio = 0
        Me.OptionKey11.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey11.TabIndex = 0
        Me.OptionKey11.TabStop = False
        Me.OptionKey11.TamanyoSombra = 1
        Me.OptionKey11.TextoCadenaLimite = "CANCELARR"
        '
        'Opc9
        '
        Me.OptionKey9.AnguloGradiente = 90.0!
        Me.OptionKey9.BordeExterno = 1
        Me.OptionKey9.BordeInterno = 0
        Me.OptionKey9.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey9.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey9.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey9.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey9.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey9.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey9.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey9.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey9.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey9.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey9.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey9.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey9.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey9.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey9.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey9.Location = New System.Drawing.Point(510, 115)
        Me.OptionKey9.Name = "Opc9"
        Me.OptionKey9.Radio = 0
        Me.OptionKey9.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey9.TabIndex = 0
        Me.OptionKey9.TabStop = False
        Me.OptionKey9.TamanyoSombra = 1
        Me.OptionKey9.TextoCadenaLimite = "CANCELARR"
        '
        'Opc7
        '
        Me.OptionKey7.AnguloGradiente = 90.0!
        Me.OptionKey7.BordeExterno = 1
        Me.OptionKey7.BordeInterno = 0
        Me.OptionKey7.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey7.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey7.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey7.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey7.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey7.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey7.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey7.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey7.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey7.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey7.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey7.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey7.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey7.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey7.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey7.Location = New System.Drawing.Point(3, 115)
        Me.OptionKey7.Name = "Opc7"
        Me.OptionKey7.Radio = 0
        Me.OptionKey7.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey7.TabIndex = 0
        Me.OptionKey7.TabStop = False
        Me.OptionKey7.TamanyoSombra = 1
        Me.OptionKey7.TextoCadenaLimite = "CANCELARR"
        '
        'Opc8
        '
        Me.OptionKey8.AnguloGradiente = 90.0!
        Me.OptionKey8.BordeExterno = 1
        Me.OptionKey8.BordeInterno = 0
        Me.OptionKey8.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey8.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey8.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey8.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey8.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey8.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey8.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey8.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey8.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey8.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey8.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey8.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey8.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey8.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey8.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey8.Location = New System.Drawing.Point(256, 115)
        Me.OptionKey8.Name = "Opc8"
        Me.OptionKey8.Radio = 0
        Me.OptionKey8.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey8.TabIndex = 0
        Me.OptionKey8.TabStop = False
        Me.OptionKey8.TamanyoSombra = 1
        Me.OptionKey8.TextoCadenaLimite = "CANCELARR"
        '
        'Opc6
        '
        Me.OptionKey6.AnguloGradiente = 90.0!
        Me.OptionKey6.BordeExterno = 1
        Me.OptionKey6.BordeInterno = 0
        Me.OptionKey6.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey6.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey6.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey6.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey6.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey6.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey6.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey6.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey6.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey6.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey6.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey6.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey6.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey6.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey6.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey6.Location = New System.Drawing.Point(510, 59)
        Me.OptionKey6.Name = "Opc6"
        Me.OptionKey6.Radio = 0
        Me.OptionKey6.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey6.TabIndex = 0
        Me.OptionKey6.TabStop = False
        Me.OptionKey6.TamanyoSombra = 1
        Me.OptionKey6.TextoCadenaLimite = "CANCELARR"
        '
        'Opc4
        '
        Me.OptionKey4.AnguloGradiente = 90.0!
        Me.OptionKey4.BordeExterno = 1
        Me.OptionKey4.BordeInterno = 0
        Me.OptionKey4.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey4.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey4.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey4.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey4.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey4.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey4.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey4.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey4.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey4.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey4.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey4.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey4.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey4.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey4.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey4.Location = New System.Drawing.Point(3, 59)
        Me.OptionKey4.Name = "Opc4"
        Me.OptionKey4.Radio = 0
        Me.OptionKey4.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey4.TabIndex = 0
        Me.OptionKey4.TabStop = False
        Me.OptionKey4.TamanyoSombra = 1
        Me.OptionKey4.TextoCadenaLimite = "CANCELARR"
        '
        'Opc5
        '
        Me.OptionKey5.AnguloGradiente = 90.0!
        Me.OptionKey5.BordeExterno = 1
        Me.OptionKey5.BordeInterno = 0
        Me.OptionKey5.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey5.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey5.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey5.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey5.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey5.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey5.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey5.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey5.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey5.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey5.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey5.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey5.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey5.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey5.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey5.Location = New System.Drawing.Point(256, 59)
        Me.OptionKey5.Name = "Opc5"
        Me.OptionKey5.Radio = 0
        Me.OptionKey5.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey5.TabIndex = 0
        Me.OptionKey5.TabStop = False
        Me.OptionKey5.TamanyoSombra = 1
        Me.OptionKey5.TextoCadenaLimite = "CANCELARR"
        '
        'Opc3
        '
        Me.OptionKey3.AnguloGradiente = 90.0!
        Me.OptionKey3.BordeExterno = 1
        Me.OptionKey3.BordeInterno = 0
        Me.OptionKey3.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey3.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey3.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey3.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey3.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey3.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey3.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey3.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey3.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey3.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey3.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey3.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey3.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey3.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey3.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey3.Location = New System.Drawing.Point(510, 3)
        Me.OptionKey3.Name = "Opc3"
        Me.OptionKey3.Radio = 0
        Me.OptionKey3.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey3.TabIndex = 0
        Me.OptionKey3.TabStop = False
        Me.OptionKey3.TamanyoSombra = 1
        Me.OptionKey3.TextoCadenaLimite = "CANCELARR"
        '
        'Opc1
        '
        Me.OptionKey1.AnguloGradiente = 90.0!
        Me.OptionKey1.BordeExterno = 1
        Me.OptionKey1.BordeInterno = 0
        Me.OptionKey1.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey1.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey1.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey1.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey1.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey1.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey1.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey1.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey1.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey1.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey1.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey1.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey1.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey1.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey1.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey1.Location = New System.Drawing.Point(3, 3)
        Me.OptionKey1.Name = "Opc1"
        Me.OptionKey1.Radio = 0
        Me.OptionKey1.Size = New System.Drawing.Size(250, 50)
        Me.OptionKey1.TabIndex = 0
        Me.OptionKey1.TabStop = False
        Me.OptionKey1.TamanyoSombra = 1
        Me.OptionKey1.TextoCadenaLimite = "CANCELARR"
        '
        'Opc2
        '
        Me.OptionKey2.AnguloGradiente = 90.0!
        Me.OptionKey2.BordeExterno = 1
        Me.OptionKey2.BordeInterno = 0
        Me.OptionKey2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OptionKey2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.OptionKey2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.OptionKey2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.OptionKey2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.OptionKey2.ColorIntInicial = System.Drawing.Color.White
        Me.OptionKey2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OptionKey2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.OptionKey2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.OptionKey2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionKey2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.OptionKey2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.OptionKey2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.NINGUNA
        Me.OptionKey2.Location = New System.Drawing.Point(256, 3)
        Me.OptionKey2.Name = "Opc2"
        Me.OptionKey2.Radio = 0
        Me.OptionKey2.Size = New System.Drawing.Size(251, 50)
        Me.OptionKey2.TabIndex = 0
        Me.OptionKey2.TabStop = False
        Me.OptionKey2.TamanyoSombra = 1
        Me.OptionKey2.TextoCadenaLimite = "CANCELARR"
        '
        'Funcion4
        '
        Me.FunctionButton4.BackColor = System.Drawing.Color.Transparent
        Me.FunctionButton4.ConHover = True
        Me.FunctionButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FunctionButton4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunctionButton4.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.FunctionButton4.Image = Nothing
        Me.FunctionButton4.Location = New System.Drawing.Point(90, 17)
        Me.FunctionButton4.Name = "Funcion4"
        Me.FunctionButton4.Size = New System.Drawing.Size(55, 33)
        Me.FunctionButton4.TabIndex = 10
        Me.FunctionButton4.Text = Nothing
        Me.FunctionButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion1
        '
        Me.FunctionButton1.BackColor = System.Drawing.Color.Transparent
        Me.FunctionButton1.ConHover = True
        Me.FunctionButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FunctionButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunctionButton1.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.FunctionButton1.Image = Nothing
        Me.FunctionButton1.Location = New System.Drawing.Point(24, 17)
        Me.FunctionButton1.Name = "Funcion1"
        Me.FunctionButton1.Size = New System.Drawing.Size(55, 33)
        Me.FunctionButton1.TabIndex = 9
        Me.FunctionButton1.Text = Nothing
        Me.FunctionButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion2
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(618, 17)
        Me.ExitButton.Name = "Funcion2"
        Me.ExitButton.Size = New System.Drawing.Size(130, 33)
        Me.ExitButton.TabIndex = 8
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Funcion3
        '
        Me.OtherClientsButton.BackColor = System.Drawing.Color.Transparent
        Me.OtherClientsButton.ConHover = True
        Me.OtherClientsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OtherClientsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherClientsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.OtherClientsButton.Image = Nothing
        Me.OtherClientsButton.Location = New System.Drawing.Point(477, 17)
        Me.OtherClientsButton.Name = "Funcion3"
        Me.OtherClientsButton.Size = New System.Drawing.Size(130, 33)
        Me.OtherClientsButton.TabIndex = 7
        Me.OtherClientsButton.Text = "Otros Clientes"
        Me.OtherClientsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.SortGroupBox.Controls.Add(Me.AliasSortButton)
        Me.SortGroupBox.Controls.Add(Me.NameSortButton)
        Me.SortGroupBox.Controls.Add(Me.CodeSortButton)
        Me.SortGroupBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SortGroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SortGroupBox.Location = New System.Drawing.Point(156, 8)
        Me.SortGroupBox.Name = "GroupBox2"
        Me.SortGroupBox.Size = New System.Drawing.Size(310, 50)
        Me.SortGroupBox.TabIndex = 5
        Me.SortGroupBox.TabStop = False
        Me.SortGroupBox.Text = "Ordenar por ....."
        '
        'Funcion8
        '
        Me.AliasSortButton.CausesValidation = False
        Me.AliasSortButton.ForeColor = System.Drawing.Color.Black
        Me.AliasSortButton.Location = New System.Drawing.Point(208, 19)
        Me.AliasSortButton.Name = "Funcion8"
        Me.AliasSortButton.Size = New System.Drawing.Size(90, 23)
        Me.AliasSortButton.TabIndex = 8
        Me.AliasSortButton.TabStop = False
        Me.AliasSortButton.Text = "Alias"
        Me.AliasSortButton.UseVisualStyleBackColor = True
        '
        'Funcion7
        '
        Me.NameSortButton.CausesValidation = False
        Me.NameSortButton.ForeColor = System.Drawing.Color.Black
        Me.NameSortButton.Location = New System.Drawing.Point(112, 19)
        Me.NameSortButton.Name = "Funcion7"
        Me.NameSortButton.Size = New System.Drawing.Size(90, 23)
        Me.NameSortButton.TabIndex = 7
        Me.NameSortButton.TabStop = False
        Me.NameSortButton.Text = "Nombre"
        Me.NameSortButton.UseVisualStyleBackColor = True
        '
        'Funcion6
        '
        Me.CodeSortButton.CausesValidation = False
        Me.CodeSortButton.ForeColor = System.Drawing.Color.Black
        Me.CodeSortButton.Location = New System.Drawing.Point(16, 19)
        Me.CodeSortButton.Name = "Funcion6"
        Me.CodeSortButton.Size = New System.Drawing.Size(90, 23)
        Me.CodeSortButton.TabIndex = 6
        Me.CodeSortButton.TabStop = False
        Me.CodeSortButton.Text = "Código"
        Me.CodeSortButton.UseVisualStyleBackColor = True
        '
        'FormTpvClienteshabituales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 532)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 180)
        Me.Name = "FormTpvClienteshabituales"
        Me.ShowInTaskbar = False
        Me.Text = "CLIENTES HABITUALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ItemsPanel.ResumeLayout(False)
        Me.SortGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    'Teclas de la pantalla
    Friend WithEvents ItemsPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionKey2 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey1 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey3 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey6 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey4 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey5 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey9 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey7 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey8 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey12 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey10 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey11 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey15 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey13 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey14 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey21 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey19 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey20 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey18 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey16 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey17 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey24 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey22 As CapaUtil.zLaTecla
    Friend WithEvents OptionKey23 As CapaUtil.zLaTecla
    Friend WithEvents OtherClientsButton As CapaRecursos.BotonNaranja
    Friend WithEvents SortGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FunctionButton4 As CapaRecursos.BotonNaranja
    Friend WithEvents FunctionButton1 As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents AliasSortButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NameSortButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CodeSortButton As CapaUtil.TellaNoBotonClick
End Class
