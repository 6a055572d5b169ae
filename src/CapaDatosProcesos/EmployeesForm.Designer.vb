<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EmployeesForm
    Inherits CapaUtil.FormBaseVisual

    'Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ApareanceBoton2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.EmployeesPanel = New System.Windows.Forms.Panel()
        Me.DeviceOnlyPanel2 = New System.Windows.Forms.Panel()
        Me.DeviceOnlyTitleLabel = New System.Windows.Forms.Label()
        Me.DeviceOnlyTextLabel = New System.Windows.Forms.Label()
        Me.EmployeeGridPanel2 = New System.Windows.Forms.Panel()
        Me.Employee1Panel = New System.Windows.Forms.Panel()
        Me.Option1Key = New CapaUtil.zLaTecla()
        Me.Photo1Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee2Panel2 = New System.Windows.Forms.Panel()
        Me.Option2Key2 = New CapaUtil.zLaTecla()
        Me.Photo2Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee3Panel2 = New System.Windows.Forms.Panel()
        Me.Option3Key2 = New CapaUtil.zLaTecla()
        Me.Photo3Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee4Panel2 = New System.Windows.Forms.Panel()
        Me.Option4Key2 = New CapaUtil.zLaTecla()
        Me.Photo4Binding = New CapaUtil.TellaNoPictureBinding()
        Me.Employee5Panel2 = New System.Windows.Forms.Panel()
        Me.Option5Key2 = New CapaUtil.zLaTecla()
        Me.Photo5Binding = New CapaUtil.TellaNoPictureBinding()
        Me.Employee12Panel2 = New System.Windows.Forms.Panel()
        Me.Option12Key2 = New CapaUtil.zLaTecla()
        Me.Photo12Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee6Panel2 = New System.Windows.Forms.Panel()
        Me.Option6Key2 = New CapaUtil.zLaTecla()
        Me.Photo6Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee11Panel2 = New System.Windows.Forms.Panel()
        Me.Option11Key2 = New CapaUtil.zLaTecla()
        Me.Photo11Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee7Panel2 = New System.Windows.Forms.Panel()
        Me.Option7Key2 = New CapaUtil.zLaTecla()
        Me.Photo7Binding = New CapaUtil.TellaNoPictureBinding()
        Me.Employee10Panel2 = New System.Windows.Forms.Panel()
        Me.Option10Key = New CapaUtil.zLaTecla()
        Me.Photo10Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee8Panel = New System.Windows.Forms.Panel()
        Me.Option8Key2 = New CapaUtil.zLaTecla()
        Me.Photo8Binding2 = New CapaUtil.TellaNoPictureBinding()
        Me.Employee9Panel2 = New System.Windows.Forms.Panel()
        Me.Option9Key = New CapaUtil.zLaTecla()
        Me.Photo9Binding = New CapaUtil.TellaNoPictureBinding()
        Me.NextButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BackButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton2 = New CapaUtil.TellaNoBotonSinFoco()
        Me.LastLineLabel2 = New System.Windows.Forms.Label()
        Me.LastLinePanel2 = New System.Windows.Forms.Panel()
        Me.LastLineAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.LastLineQuantityLabel2 = New CapaUtil.TellaNoLabelFormat()
        Me.LastLineDescLabel2 = New System.Windows.Forms.Label()
        Me.LastLineUnitsLabel2 = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.EmployeesPanel.SuspendLayout()
        Me.DeviceOnlyPanel2.SuspendLayout()
        Me.EmployeeGridPanel2.SuspendLayout()
        Me.Employee1Panel.SuspendLayout()
        CType(Me.Photo1Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee2Panel2.SuspendLayout()
        CType(Me.Photo2Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee3Panel2.SuspendLayout()
        CType(Me.Photo3Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee4Panel2.SuspendLayout()
        CType(Me.Photo4Binding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee5Panel2.SuspendLayout()
        CType(Me.Photo5Binding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee12Panel2.SuspendLayout()
        CType(Me.Photo12Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee6Panel2.SuspendLayout()
        CType(Me.Photo6Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee11Panel2.SuspendLayout()
        CType(Me.Photo11Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee7Panel2.SuspendLayout()
        CType(Me.Photo7Binding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee10Panel2.SuspendLayout()
        CType(Me.Photo10Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee8Panel.SuspendLayout()
        CType(Me.Photo8Binding2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Employee9Panel2.SuspendLayout()
        CType(Me.Photo9Binding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LastLinePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.EmployeesPanel)
        Me.PanelPpal.Controls.Add(Me.LastLinePanel2)
        Me.PanelPpal.Size = New System.Drawing.Size(751, 560)
        '
        'PanelEmpleados
        '
        Me.EmployeesPanel.Controls.Add(Me.DeviceOnlyPanel2)
        Me.EmployeesPanel.Controls.Add(Me.EmployeeGridPanel2)
        Me.EmployeesPanel.Controls.Add(Me.NextButton)
        Me.EmployeesPanel.Controls.Add(Me.BackButton2)
        Me.EmployeesPanel.Controls.Add(Me.ExitButton2)
        Me.EmployeesPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmployeesPanel.Location = New System.Drawing.Point(0, 0)
        Me.EmployeesPanel.Name = "PanelEmpleados"
        Me.EmployeesPanel.Size = New System.Drawing.Size(751, 526)
        Me.EmployeesPanel.TabIndex = 15
        '
        'PanelSoloDispositivo
        '
        Me.DeviceOnlyPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DeviceOnlyPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeviceOnlyPanel2.Controls.Add(Me.DeviceOnlyTitleLabel)
        Me.DeviceOnlyPanel2.Controls.Add(Me.DeviceOnlyTextLabel)
        Me.DeviceOnlyPanel2.Location = New System.Drawing.Point(650, 70)
        Me.DeviceOnlyPanel2.Name = "PanelSoloDispositivo"
        Me.DeviceOnlyPanel2.Size = New System.Drawing.Size(679, 460)
        Me.DeviceOnlyPanel2.TabIndex = 36
        Me.DeviceOnlyPanel2.Visible = False
        '
        'LblSoloDispositivo1
        '
        Me.DeviceOnlyTitleLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeviceOnlyTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeviceOnlyTitleLabel.Font = New System.Drawing.Font("Arial", 24.0!)
        Me.DeviceOnlyTitleLabel.ForeColor = System.Drawing.Color.Black
        Me.DeviceOnlyTitleLabel.Location = New System.Drawing.Point(29, 94)
        Me.DeviceOnlyTitleLabel.Name = "LblSoloDispositivo1"
        Me.DeviceOnlyTitleLabel.Size = New System.Drawing.Size(618, 36)
        Me.DeviceOnlyTitleLabel.TabIndex = 1
        Me.DeviceOnlyTitleLabel.Text = "IDENTIFICACIÓN DE EMPLEADO"
        Me.DeviceOnlyTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSoloDispositivo2
        '
        Me.DeviceOnlyTextLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeviceOnlyTextLabel.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.DeviceOnlyTextLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DeviceOnlyTextLabel.Location = New System.Drawing.Point(114, 210)
        Me.DeviceOnlyTextLabel.Name = "LblSoloDispositivo2"
        Me.DeviceOnlyTextLabel.Size = New System.Drawing.Size(448, 182)
        Me.DeviceOnlyTextLabel.TabIndex = 0
        Me.DeviceOnlyTextLabel.Text = "Usando sólo la huella digital, la pulsera de proximidad o la tarjeta de banda mag" &
    "nética."
        Me.DeviceOnlyTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.EmployeeGridPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeeGridPanel2.BackColor = System.Drawing.Color.White
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee1Panel)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee2Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee3Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee4Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee5Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee12Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee6Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee11Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee7Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee10Panel2)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee8Panel)
        Me.EmployeeGridPanel2.Controls.Add(Me.Employee9Panel2)
        Me.EmployeeGridPanel2.Location = New System.Drawing.Point(4, 6)
        Me.EmployeeGridPanel2.Name = "Panel1"
        Me.EmployeeGridPanel2.Size = New System.Drawing.Size(630, 511)
        Me.EmployeeGridPanel2.TabIndex = 37
        '
        'Emp1
        '
        Me.Employee1Panel.BackColor = System.Drawing.Color.White
        Me.Employee1Panel.Controls.Add(Me.Option1Key)
        Me.Employee1Panel.Controls.Add(Me.Photo1Binding2)
        Me.Employee1Panel.Location = New System.Drawing.Point(3, 2)
        Me.Employee1Panel.Name = "Emp1"
        Me.Employee1Panel.Size = New System.Drawing.Size(150, 165)
        Me.Employee1Panel.TabIndex = 11
        '
        'Opc1
        '
        Me.Option1Key.AnguloGradiente = 90.0!
        Me.Option1Key.BordeExterno = CType(1, Short)
        Me.Option1Key.BordeInterno = CType(0, Short)
        Me.Option1Key.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option1Key.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option1Key.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option1Key.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option1Key.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option1Key.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option1Key.ColorIntInicial = System.Drawing.Color.White
        Me.Option1Key.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option1Key.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option1Key.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option1Key.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1Key.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1Key.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option1Key.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option1Key.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option1Key.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option1Key.Location = New System.Drawing.Point(18, 123)
        Me.Option1Key.Name = "Opc1"
        Me.Option1Key.Radio = 0
        Me.Option1Key.Size = New System.Drawing.Size(112, 35)
        Me.Option1Key.TabIndex = 0
        Me.Option1Key.TabStop = False
        Me.Option1Key.TamanyoSombra = 1
        Me.Option1Key.TextoCadenaLimite = "CANCELARR"
        '
        'Foto1
        '
        Me.Photo1Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo1Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo1Binding2.Name = "Foto1"
        Me.Photo1Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo1Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo1Binding2.TabIndex = 10
        Me.Photo1Binding2.TabStop = False
        '
        'Emp2
        '
        Me.Employee2Panel2.BackColor = System.Drawing.Color.White
        Me.Employee2Panel2.Controls.Add(Me.Option2Key2)
        Me.Employee2Panel2.Controls.Add(Me.Photo2Binding2)
        Me.Employee2Panel2.Location = New System.Drawing.Point(159, 2)
        Me.Employee2Panel2.Name = "Emp2"
        Me.Employee2Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee2Panel2.TabIndex = 22
        '
        'Opc2
        '
        Me.Option2Key2.AnguloGradiente = 90.0!
        Me.Option2Key2.BordeExterno = CType(1, Short)
        Me.Option2Key2.BordeInterno = CType(0, Short)
        Me.Option2Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option2Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option2Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option2Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option2Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option2Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option2Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option2Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option2Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option2Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option2Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option2Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option2Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option2Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option2Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option2Key2.Name = "Opc2"
        Me.Option2Key2.Radio = 0
        Me.Option2Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option2Key2.TabIndex = 0
        Me.Option2Key2.TabStop = False
        Me.Option2Key2.TamanyoSombra = 1
        Me.Option2Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto2
        '
        Me.Photo2Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo2Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo2Binding2.Name = "Foto2"
        Me.Photo2Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo2Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo2Binding2.TabIndex = 10
        Me.Photo2Binding2.TabStop = False
        '
        'Emp3
        '
        Me.Employee3Panel2.BackColor = System.Drawing.Color.White
        Me.Employee3Panel2.Controls.Add(Me.Option3Key2)
        Me.Employee3Panel2.Controls.Add(Me.Photo3Binding2)
        Me.Employee3Panel2.Location = New System.Drawing.Point(315, 2)
        Me.Employee3Panel2.Name = "Emp3"
        Me.Employee3Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee3Panel2.TabIndex = 23
        '
        'Opc3
        '
        Me.Option3Key2.AnguloGradiente = 90.0!
        Me.Option3Key2.BordeExterno = CType(1, Short)
        Me.Option3Key2.BordeInterno = CType(0, Short)
        Me.Option3Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option3Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option3Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option3Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option3Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option3Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option3Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option3Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option3Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option3Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option3Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option3Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option3Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option3Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option3Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option3Key2.Name = "Opc3"
        Me.Option3Key2.Radio = 0
        Me.Option3Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option3Key2.TabIndex = 0
        Me.Option3Key2.TabStop = False
        Me.Option3Key2.TamanyoSombra = 1
        Me.Option3Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto3
        '
        Me.Photo3Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo3Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo3Binding2.Name = "Foto3"
        Me.Photo3Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo3Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo3Binding2.TabIndex = 10
        Me.Photo3Binding2.TabStop = False
        '
        'Emp4
        '
        Me.Employee4Panel2.BackColor = System.Drawing.Color.White
        Me.Employee4Panel2.Controls.Add(Me.Option4Key2)
        Me.Employee4Panel2.Controls.Add(Me.Photo4Binding)
        Me.Employee4Panel2.Location = New System.Drawing.Point(471, 2)
        Me.Employee4Panel2.Name = "Emp4"
        Me.Employee4Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee4Panel2.TabIndex = 24
        '
        'Opc4
        '
        Me.Option4Key2.AnguloGradiente = 90.0!
        Me.Option4Key2.BordeExterno = CType(1, Short)
        Me.Option4Key2.BordeInterno = CType(0, Short)
        Me.Option4Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option4Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option4Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option4Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option4Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option4Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option4Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option4Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option4Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option4Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option4Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option4Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option4Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option4Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option4Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option4Key2.Name = "Opc4"
        Me.Option4Key2.Radio = 0
        Me.Option4Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option4Key2.TabIndex = 0
        Me.Option4Key2.TabStop = False
        Me.Option4Key2.TamanyoSombra = 1
        Me.Option4Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto4
        '
        Me.Photo4Binding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo4Binding.Location = New System.Drawing.Point(18, 5)
        Me.Photo4Binding.Name = "Foto4"
        Me.Photo4Binding.Size = New System.Drawing.Size(112, 112)
        Me.Photo4Binding.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo4Binding.TabIndex = 10
        Me.Photo4Binding.TabStop = False
        '
        'Emp5
        '
        Me.Employee5Panel2.BackColor = System.Drawing.Color.White
        Me.Employee5Panel2.Controls.Add(Me.Option5Key2)
        Me.Employee5Panel2.Controls.Add(Me.Photo5Binding)
        Me.Employee5Panel2.Location = New System.Drawing.Point(3, 173)
        Me.Employee5Panel2.Name = "Emp5"
        Me.Employee5Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee5Panel2.TabIndex = 25
        '
        'Opc5
        '
        Me.Option5Key2.AnguloGradiente = 90.0!
        Me.Option5Key2.BordeExterno = CType(1, Short)
        Me.Option5Key2.BordeInterno = CType(0, Short)
        Me.Option5Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option5Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option5Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option5Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option5Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option5Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option5Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option5Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option5Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option5Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option5Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option5Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option5Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option5Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option5Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option5Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option5Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option5Key2.Name = "Opc5"
        Me.Option5Key2.Radio = 0
        Me.Option5Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option5Key2.TabIndex = 0
        Me.Option5Key2.TabStop = False
        Me.Option5Key2.TamanyoSombra = 1
        Me.Option5Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto5
        '
        Me.Photo5Binding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo5Binding.Location = New System.Drawing.Point(18, 5)
        Me.Photo5Binding.Name = "Foto5"
        Me.Photo5Binding.Size = New System.Drawing.Size(112, 112)
        Me.Photo5Binding.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo5Binding.TabIndex = 10
        Me.Photo5Binding.TabStop = False
        '
        'Emp12
        '
        Me.Employee12Panel2.BackColor = System.Drawing.Color.White
        Me.Employee12Panel2.Controls.Add(Me.Option12Key2)
        Me.Employee12Panel2.Controls.Add(Me.Photo12Binding2)
        Me.Employee12Panel2.Location = New System.Drawing.Point(471, 344)
        Me.Employee12Panel2.Name = "Emp12"
        Me.Employee12Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee12Panel2.TabIndex = 32
        '
        'Opc12
        '
        Me.Option12Key2.AnguloGradiente = 90.0!
        Me.Option12Key2.BordeExterno = CType(1, Short)
        Me.Option12Key2.BordeInterno = CType(0, Short)
        Me.Option12Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option12Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option12Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option12Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option12Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option12Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option12Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option12Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option12Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option12Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option12Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option12Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option12Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option12Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option12Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option12Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option12Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option12Key2.Name = "Opc12"
        Me.Option12Key2.Radio = 0
        Me.Option12Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option12Key2.TabIndex = 0
        Me.Option12Key2.TabStop = False
        Me.Option12Key2.TamanyoSombra = 1
        Me.Option12Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto12
        '
        Me.Photo12Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo12Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo12Binding2.Name = "Foto12"
        Me.Photo12Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo12Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo12Binding2.TabIndex = 10
        Me.Photo12Binding2.TabStop = False
        '
        'Emp6
        '
        Me.Employee6Panel2.BackColor = System.Drawing.Color.White
        Me.Employee6Panel2.Controls.Add(Me.Option6Key2)
        Me.Employee6Panel2.Controls.Add(Me.Photo6Binding2)
        Me.Employee6Panel2.Location = New System.Drawing.Point(159, 173)
        Me.Employee6Panel2.Name = "Emp6"
        Me.Employee6Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee6Panel2.TabIndex = 26
        '
        'Opc6
        '
        Me.Option6Key2.AnguloGradiente = 90.0!
        Me.Option6Key2.BordeExterno = CType(1, Short)
        Me.Option6Key2.BordeInterno = CType(0, Short)
        Me.Option6Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option6Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option6Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option6Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option6Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option6Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option6Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option6Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option6Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option6Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option6Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option6Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option6Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option6Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option6Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option6Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option6Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option6Key2.Name = "Opc6"
        Me.Option6Key2.Radio = 0
        Me.Option6Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option6Key2.TabIndex = 0
        Me.Option6Key2.TabStop = False
        Me.Option6Key2.TamanyoSombra = 1
        Me.Option6Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto6
        '
        Me.Photo6Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo6Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo6Binding2.Name = "Foto6"
        Me.Photo6Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo6Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo6Binding2.TabIndex = 10
        Me.Photo6Binding2.TabStop = False
        '
        'Emp11
        '
        Me.Employee11Panel2.BackColor = System.Drawing.Color.White
        Me.Employee11Panel2.Controls.Add(Me.Option11Key2)
        Me.Employee11Panel2.Controls.Add(Me.Photo11Binding2)
        Me.Employee11Panel2.Location = New System.Drawing.Point(315, 344)
        Me.Employee11Panel2.Name = "Emp11"
        Me.Employee11Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee11Panel2.TabIndex = 31
        '
        'Opc11
        '
        Me.Option11Key2.AnguloGradiente = 90.0!
        Me.Option11Key2.BordeExterno = CType(1, Short)
        Me.Option11Key2.BordeInterno = CType(0, Short)
        Me.Option11Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option11Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option11Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option11Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option11Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option11Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option11Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option11Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option11Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option11Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option11Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option11Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option11Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option11Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option11Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option11Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option11Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option11Key2.Name = "Opc11"
        Me.Option11Key2.Radio = 0
        Me.Option11Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option11Key2.TabIndex = 0
        Me.Option11Key2.TabStop = False
        Me.Option11Key2.TamanyoSombra = 1
        Me.Option11Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto11
        '
        Me.Photo11Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo11Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo11Binding2.Name = "Foto11"
        Me.Photo11Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo11Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo11Binding2.TabIndex = 10
        Me.Photo11Binding2.TabStop = False
        '
        'Emp7
        '
        Me.Employee7Panel2.BackColor = System.Drawing.Color.White
        Me.Employee7Panel2.Controls.Add(Me.Option7Key2)
        Me.Employee7Panel2.Controls.Add(Me.Photo7Binding)
        Me.Employee7Panel2.Location = New System.Drawing.Point(315, 173)
        Me.Employee7Panel2.Name = "Emp7"
        Me.Employee7Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee7Panel2.TabIndex = 27
        '
        'Opc7
        '
        Me.Option7Key2.AnguloGradiente = 90.0!
        Me.Option7Key2.BordeExterno = CType(1, Short)
        Me.Option7Key2.BordeInterno = CType(0, Short)
        Me.Option7Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option7Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option7Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option7Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option7Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option7Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option7Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option7Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option7Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option7Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option7Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option7Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option7Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option7Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option7Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option7Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option7Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option7Key2.Name = "Opc7"
        Me.Option7Key2.Radio = 0
        Me.Option7Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option7Key2.TabIndex = 0
        Me.Option7Key2.TabStop = False
        Me.Option7Key2.TamanyoSombra = 1
        Me.Option7Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto7
        '
        Me.Photo7Binding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo7Binding.Location = New System.Drawing.Point(18, 5)
        Me.Photo7Binding.Name = "Foto7"
        Me.Photo7Binding.Size = New System.Drawing.Size(112, 112)
        Me.Photo7Binding.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo7Binding.TabIndex = 10
        Me.Photo7Binding.TabStop = False
        '
        'Emp10
        '
        Me.Employee10Panel2.BackColor = System.Drawing.Color.White
        Me.Employee10Panel2.Controls.Add(Me.Option10Key)
        Me.Employee10Panel2.Controls.Add(Me.Photo10Binding2)
        Me.Employee10Panel2.Location = New System.Drawing.Point(159, 344)
        Me.Employee10Panel2.Name = "Emp10"
        Me.Employee10Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee10Panel2.TabIndex = 30
        '
        'Opc10
        '
        Me.Option10Key.AnguloGradiente = 90.0!
        Me.Option10Key.BordeExterno = CType(1, Short)
        Me.Option10Key.BordeInterno = CType(0, Short)
        Me.Option10Key.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option10Key.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option10Key.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option10Key.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option10Key.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option10Key.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option10Key.ColorIntInicial = System.Drawing.Color.White
        Me.Option10Key.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option10Key.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option10Key.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option10Key.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option10Key.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option10Key.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option10Key.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option10Key.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option10Key.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option10Key.Location = New System.Drawing.Point(18, 123)
        Me.Option10Key.Name = "Opc10"
        Me.Option10Key.Radio = 0
        Me.Option10Key.Size = New System.Drawing.Size(112, 35)
        Me.Option10Key.TabIndex = 0
        Me.Option10Key.TabStop = False
        Me.Option10Key.TamanyoSombra = 1
        Me.Option10Key.TextoCadenaLimite = "CANCELARR"
        '
        'Foto10
        '
        Me.Photo10Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo10Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo10Binding2.Name = "Foto10"
        Me.Photo10Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo10Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo10Binding2.TabIndex = 10
        Me.Photo10Binding2.TabStop = False
        '
        'Emp8
        '
        Me.Employee8Panel.BackColor = System.Drawing.Color.White
        Me.Employee8Panel.Controls.Add(Me.Option8Key2)
        Me.Employee8Panel.Controls.Add(Me.Photo8Binding2)
        Me.Employee8Panel.Location = New System.Drawing.Point(471, 173)
        Me.Employee8Panel.Name = "Emp8"
        Me.Employee8Panel.Size = New System.Drawing.Size(150, 165)
        Me.Employee8Panel.TabIndex = 28
        '
        'Opc8
        '
        Me.Option8Key2.AnguloGradiente = 90.0!
        Me.Option8Key2.BordeExterno = CType(1, Short)
        Me.Option8Key2.BordeInterno = CType(0, Short)
        Me.Option8Key2.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option8Key2.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option8Key2.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option8Key2.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option8Key2.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option8Key2.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option8Key2.ColorIntInicial = System.Drawing.Color.White
        Me.Option8Key2.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option8Key2.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option8Key2.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option8Key2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option8Key2.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option8Key2.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option8Key2.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option8Key2.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option8Key2.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option8Key2.Location = New System.Drawing.Point(18, 123)
        Me.Option8Key2.Name = "Opc8"
        Me.Option8Key2.Radio = 0
        Me.Option8Key2.Size = New System.Drawing.Size(112, 35)
        Me.Option8Key2.TabIndex = 0
        Me.Option8Key2.TabStop = False
        Me.Option8Key2.TamanyoSombra = 1
        Me.Option8Key2.TextoCadenaLimite = "CANCELARR"
        '
        'Foto8
        '
        Me.Photo8Binding2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo8Binding2.Location = New System.Drawing.Point(18, 5)
        Me.Photo8Binding2.Name = "Foto8"
        Me.Photo8Binding2.Size = New System.Drawing.Size(112, 112)
        Me.Photo8Binding2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo8Binding2.TabIndex = 10
        Me.Photo8Binding2.TabStop = False
        '
        'Emp9
        '
        Me.Employee9Panel2.BackColor = System.Drawing.Color.White
        Me.Employee9Panel2.Controls.Add(Me.Option9Key)
        Me.Employee9Panel2.Controls.Add(Me.Photo9Binding)
        Me.Employee9Panel2.Location = New System.Drawing.Point(3, 344)
        Me.Employee9Panel2.Name = "Emp9"
        Me.Employee9Panel2.Size = New System.Drawing.Size(150, 165)
        Me.Employee9Panel2.TabIndex = 29
        '
        'Opc9
        '
        Me.Option9Key.AnguloGradiente = 90.0!
        Me.Option9Key.BordeExterno = CType(1, Short)
        Me.Option9Key.BordeInterno = CType(0, Short)
        Me.Option9Key.CodTeclaProgramada = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Option9Key.ColorBaseRestyling = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Option9Key.ColorBiselFinal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Option9Key.ColorBiselInicial = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.Option9Key.ColorExtFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option9Key.ColorIntFinal = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Option9Key.ColorIntInicial = System.Drawing.Color.White
        Me.Option9Key.ColorTexto = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Option9Key.EstadoPulsacion = CapaUtil.zModTiposTPV.EstadosPulsacion.Normal
        Me.Option9Key.EstiloTecla = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Option9Key.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option9Key.FontAlt = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option9Key.FormaTecla = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Option9Key.Funcion = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option9Key.FuncionAlt = CapaUtil.ModTiposTpv.FuncionesTpv.Vacia
        Me.Option9Key.FuncionEspecial = CapaUtil.ModTiposTpv.UtilidadesEspecialesTpv.Ninguna
        Me.Option9Key.Location = New System.Drawing.Point(18, 123)
        Me.Option9Key.Name = "Opc9"
        Me.Option9Key.Radio = 0
        Me.Option9Key.Size = New System.Drawing.Size(112, 35)
        Me.Option9Key.TabIndex = 0
        Me.Option9Key.TabStop = False
        Me.Option9Key.TamanyoSombra = 1
        Me.Option9Key.TextoCadenaLimite = "CANCELARR"
        '
        'Foto9
        '
        Me.Photo9Binding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Photo9Binding.Location = New System.Drawing.Point(18, 5)
        Me.Photo9Binding.Name = "Foto9"
        Me.Photo9Binding.Size = New System.Drawing.Size(112, 112)
        Me.Photo9Binding.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Photo9Binding.TabIndex = 10
        Me.Photo9Binding.TabStop = False
        '
        'BtnAdelante
        '
        Me.NextButton.Appearance = ApareanceBoton2
        Me.NextButton.BackColor = System.Drawing.Color.Transparent
        Me.NextButton.ConHover = True
        Me.NextButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NextButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.NextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.NextButton.Image = Nothing
        Me.NextButton.Location = New System.Drawing.Point(638, 411)
        Me.NextButton.Name = "BtnAdelante"
        Me.NextButton.PressedAppearance = ApareanceBoton2
        Me.NextButton.Size = New System.Drawing.Size(55, 55)
        Me.NextButton.TabIndex = 35
        Me.NextButton.Text = Nothing
        Me.NextButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NextButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'BtnAtras
        '
        Me.BackButton2.Appearance = Appearance1
        Me.BackButton2.BackColor = System.Drawing.Color.Transparent
        Me.BackButton2.ConHover = True
        Me.BackButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BackButton2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BackButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaArriba
        Me.BackButton2.Image = Nothing
        Me.BackButton2.Location = New System.Drawing.Point(638, 9)
        Me.BackButton2.Name = "BtnAtras"
        Me.BackButton2.PressedAppearance = Appearance1
        Me.BackButton2.Size = New System.Drawing.Size(55, 55)
        Me.BackButton2.TabIndex = 34
        Me.BackButton2.Text = Nothing
        Me.BackButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'BtnSalir
        '
        Me.ExitButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExitButton2.Appearance = Appearance2
        Me.ExitButton2.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton2.ConHover = True
        Me.ExitButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton2.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.ExitButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton2.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton2.Image = Nothing
        Me.ExitButton2.Location = New System.Drawing.Point(638, 474)
        Me.ExitButton2.Name = "BtnSalir"
        Me.ExitButton2.PressedAppearance = Appearance2
        Me.ExitButton2.Size = New System.Drawing.Size(99, 41)
        Me.ExitButton2.TabIndex = 33
        Me.ExitButton2.Text = "Cancelar"
        Me.ExitButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton2.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label1
        '
        Me.LastLineLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LastLineLabel2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LastLineLabel2.Location = New System.Drawing.Point(14, 5)
        Me.LastLineLabel2.Name = "Label1"
        Me.LastLineLabel2.Size = New System.Drawing.Size(150, 23)
        Me.LastLineLabel2.TabIndex = 20
        Me.LastLineLabel2.Text = "Última línea:"
        Me.LastLineLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelUltimaLinea
        '
        Me.LastLinePanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LastLinePanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastLinePanel2.Controls.Add(Me.LastLineUnitsLabel2)
        Me.LastLinePanel2.Controls.Add(Me.LastLineAmountLabel)
        Me.LastLinePanel2.Controls.Add(Me.LastLineQuantityLabel2)
        Me.LastLinePanel2.Controls.Add(Me.LastLineDescLabel2)
        Me.LastLinePanel2.Controls.Add(Me.LastLineLabel2)
        Me.LastLinePanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LastLinePanel2.Location = New System.Drawing.Point(0, 526)
        Me.LastLinePanel2.Name = "PanelUltimaLinea"
        Me.LastLinePanel2.Size = New System.Drawing.Size(751, 34)
        Me.LastLinePanel2.TabIndex = 21
        Me.LastLinePanel2.Visible = False
        '
        'LblUltimaLineaImporte
        '
        Me.LastLineAmountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LastLineAmountLabel.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LastLineAmountLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LastLineAmountLabel.Location = New System.Drawing.Point(645, 5)
        Me.LastLineAmountLabel.Name = "LblUltimaLineaImporte"
        Me.LastLineAmountLabel.Size = New System.Drawing.Size(98, 23)
        Me.LastLineAmountLabel.TabIndex = 38
        Me.LastLineAmountLabel.Text = "24,99 €"
        Me.LastLineAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LastLineAmountLabel.Value = New Decimal(New Integer() {2499, 0, 0, 131072})
        Me.LastLineAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.LastLineAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.LastLineAmountLabel.VerMoneda = True
        '
        'LblUltimaLineaUds
        '
        Me.LastLineQuantityLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LastLineQuantityLabel2.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LastLineQuantityLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LastLineQuantityLabel2.Location = New System.Drawing.Point(135, 5)
        Me.LastLineQuantityLabel2.Name = "LblUltimaLineaUds"
        Me.LastLineQuantityLabel2.Size = New System.Drawing.Size(94, 23)
        Me.LastLineQuantityLabel2.TabIndex = 37
        Me.LastLineQuantityLabel2.Text = "5,000"
        Me.LastLineQuantityLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LastLineQuantityLabel2.Value = New Decimal(New Integer() {5000, 0, 0, 196608})
        Me.LastLineQuantityLabel2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.LastLineQuantityLabel2.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblUltimaLineaDesc
        '
        Me.LastLineDescLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LastLineDescLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LastLineDescLabel2.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineDescLabel2.Location = New System.Drawing.Point(273, 5)
        Me.LastLineDescLabel2.Name = "LblUltimaLineaDesc"
        Me.LastLineDescLabel2.Size = New System.Drawing.Size(444, 23)
        Me.LastLineDescLabel2.TabIndex = 21
        Me.LastLineDescLabel2.Text = "CHOCOLATE CON LECHE NESTLÉ EXTRAFINO"
        Me.LastLineDescLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelUds
        '
        Me.LastLineUnitsLabel2.AutoEllipsis = True
        Me.LastLineUnitsLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LastLineUnitsLabel2.Font = New System.Drawing.Font("Arial", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineUnitsLabel2.ForeColor = System.Drawing.Color.Black
        Me.LastLineUnitsLabel2.Location = New System.Drawing.Point(225, 5)
        Me.LastLineUnitsLabel2.Name = "LabelUds"
        Me.LastLineUnitsLabel2.Size = New System.Drawing.Size(50, 23)
        Me.LastLineUnitsLabel2.TabIndex = 40
        Me.LastLineUnitsLabel2.Text = "uds"
        Me.LastLineUnitsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormTpvCamareros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionBarHeight = 30
        Me.ClientSize = New System.Drawing.Size(751, 560)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(600, 180)
        Me.Name = "FormTpvCamareros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EMPLEADOS"
        Me.PanelPpal.ResumeLayout(False)
        Me.EmployeesPanel.ResumeLayout(False)
        Me.DeviceOnlyPanel2.ResumeLayout(False)
        Me.EmployeeGridPanel2.ResumeLayout(False)
        Me.Employee1Panel.ResumeLayout(False)
        CType(Me.Photo1Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee2Panel2.ResumeLayout(False)
        CType(Me.Photo2Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee3Panel2.ResumeLayout(False)
        CType(Me.Photo3Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee4Panel2.ResumeLayout(False)
        CType(Me.Photo4Binding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee5Panel2.ResumeLayout(False)
        CType(Me.Photo5Binding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee12Panel2.ResumeLayout(False)
        CType(Me.Photo12Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee6Panel2.ResumeLayout(False)
        CType(Me.Photo6Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee11Panel2.ResumeLayout(False)
        CType(Me.Photo11Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee7Panel2.ResumeLayout(False)
        CType(Me.Photo7Binding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee10Panel2.ResumeLayout(False)
        CType(Me.Photo10Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee8Panel.ResumeLayout(False)
        CType(Me.Photo8Binding2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Employee9Panel2.ResumeLayout(False)
        CType(Me.Photo9Binding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LastLinePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EmployeesPanel As Panel
    Friend WithEvents Employee1Panel As Panel
    Friend WithEvents Photo1Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Option1Key As CapaUtil.zLaTecla
    Friend WithEvents Employee12Panel2 As Panel
    Friend WithEvents Option12Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo12Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee11Panel2 As Panel
    Friend WithEvents Option11Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo11Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee10Panel2 As Panel
    Friend WithEvents Option10Key As CapaUtil.zLaTecla
    Friend WithEvents Photo10Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee9Panel2 As Panel
    Friend WithEvents Option9Key As CapaUtil.zLaTecla
    Friend WithEvents Photo9Binding As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee8Panel As Panel
    Friend WithEvents Option8Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo8Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee7Panel2 As Panel
    Friend WithEvents Option7Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo7Binding As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee6Panel2 As Panel
    Friend WithEvents Option6Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo6Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee5Panel2 As Panel
    Friend WithEvents Option5Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo5Binding As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee4Panel2 As Panel
    Friend WithEvents Option4Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo4Binding As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee3Panel2 As Panel
    Friend WithEvents Option3Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo3Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Employee2Panel2 As Panel
    Friend WithEvents Option2Key2 As CapaUtil.zLaTecla
    Friend WithEvents Photo2Binding2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents ExitButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BackButton2 As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeviceOnlyPanel2 As Panel
    Friend WithEvents DeviceOnlyTitleLabel As Label
    Friend WithEvents DeviceOnlyTextLabel As Label
    Friend WithEvents LastLineLabel2 As Label
    Friend WithEvents LastLinePanel2 As Panel
    Friend WithEvents LastLineDescLabel2 As Label
    Friend WithEvents LastLineQuantityLabel2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LastLineAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmployeeGridPanel2 As Panel
    Friend WithEvents LastLineUnitsLabel2 As Label
End Class
