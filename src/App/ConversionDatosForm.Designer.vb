<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConversionDatosForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CheckButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.TitleLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.NewTablesLabel = New System.Windows.Forms.Label()
        Me.ModifiedTablesLabel = New System.Windows.Forms.Label()
        Me.ViewsLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DeletedTablesLabel = New System.Windows.Forms.Label()
        Me.SourceDataGroup = New System.Windows.Forms.GroupBox()
        Me.SourceSqlPortTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.SourceSqlPortLabel = New System.Windows.Forms.Label()
        Me.SourceKitchenDatabaseTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SourceDatabaseTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SourceMachineTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.TargetDataGroup = New System.Windows.Forms.GroupBox()
        Me.TargetSqlPortTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TargetDatabaseTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.TargetMachineTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ConversionParamsGroup = New System.Windows.Forms.GroupBox()
        Me.ConversionPanel = New System.Windows.Forms.Panel()
        Me.ConvertButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ChangeReportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TestDataButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AdvancedOptionsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SummaryGroup = New System.Windows.Forms.GroupBox()
        Me.ViewsGrid = New CapaUtil.TellaNoGrid()
        Me.DeletedTablesGrid = New CapaUtil.TellaNoGrid()
        Me.ModifiedTablesGrid = New CapaUtil.TellaNoGrid()
        Me.NewTablesGrid = New CapaUtil.TellaNoGrid()
        Me.StructureParamsGroup = New System.Windows.Forms.GroupBox()
        Me.KitchenStructureButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.VersionTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DataIdTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.StructureButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LogListBox = New System.Windows.Forms.ListBox()
        Me.ClearLogButton = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TestDataPortTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TestDataMachineTextBox = New CapaUtil.TellaNoEditorTexto()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SourceDataGroup.SuspendLayout()
        CType(Me.SourceSqlPortTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceKitchenDatabaseTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceDatabaseTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SourceMachineTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TargetDataGroup.SuspendLayout()
        CType(Me.TargetSqlPortTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetDatabaseTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetMachineTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConversionParamsGroup.SuspendLayout()
        Me.ConversionPanel.SuspendLayout()
        Me.SummaryGroup.SuspendLayout()
        CType(Me.ViewsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeletedTablesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModifiedTablesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewTablesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StructureParamsGroup.SuspendLayout()
        CType(Me.VersionTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataIdTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TestDataPortTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TestDataMachineTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckButton
        '
        Me.CheckButton.Appearance = Appearance31
        Me.CheckButton.BackColor = System.Drawing.Color.Transparent
        Me.CheckButton.ConHover = True
        Me.CheckButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CheckButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.CheckButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CheckButton.Image = Nothing
        Me.CheckButton.Location = New System.Drawing.Point(14, 22)
        Me.CheckButton.Name = "btn_Comprobar"
        Me.CheckButton.PressedAppearance = Appearance31
        Me.CheckButton.Size = New System.Drawing.Size(124, 39)
        Me.CheckButton.TabIndex = 70
        Me.CheckButton.Text = "COMPROBAR"
        Me.CheckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'StatusLabel
        '
        Appearance32.BackColor = System.Drawing.Color.SteelBlue
        Appearance32.BackColor2 = System.Drawing.Color.White
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance32.BorderColor = System.Drawing.Color.Navy
        Appearance32.BorderColor3DBase = System.Drawing.Color.Red
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 12.0!
        Appearance32.ForeColor = System.Drawing.Color.White
        Appearance32.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance32.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance32
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StatusLabel.Location = New System.Drawing.Point(6, 19)
        Me.StatusLabel.Name = "lb_estado"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(974, 27)
        Me.StatusLabel.TabIndex = 66
        '
        'TitleLabel
        '
        Appearance33.BackColor = System.Drawing.Color.SteelBlue
        Appearance33.BackColor2 = System.Drawing.Color.White
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance33.BorderColor = System.Drawing.Color.Navy
        Appearance33.BorderColor3DBase = System.Drawing.Color.Red
        Appearance33.FontData.BoldAsString = "True"
        Appearance33.FontData.Name = "Arial"
        Appearance33.FontData.SizeInPoints = 12.0!
        Appearance33.ForeColor = System.Drawing.Color.White
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance33.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TitleLabel.Appearance = Appearance33
        Me.TitleLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TitleLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TitleLabel.Location = New System.Drawing.Point(8, 12)
        Me.TitleLabel.Name = "UltraLabel1"
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(1004, 27)
        Me.TitleLabel.TabIndex = 67
        Me.TitleLabel.Text = "CONVERSION DE DATOS"
        '
        'NewTablesLabel
        '
        Me.NewTablesLabel.AutoSize = True
        Me.NewTablesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewTablesLabel.Location = New System.Drawing.Point(4, 16)
        Me.NewTablesLabel.Name = "lb_nuevas"
        Me.NewTablesLabel.Size = New System.Drawing.Size(85, 14)
        Me.NewTablesLabel.TabIndex = 72
        Me.NewTablesLabel.Text = "Tablas Nuevas"
        '
        'ModifiedTablesLabel
        '
        Me.ModifiedTablesLabel.AutoSize = True
        Me.ModifiedTablesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifiedTablesLabel.Location = New System.Drawing.Point(4, 146)
        Me.ModifiedTablesLabel.Name = "lb_mod"
        Me.ModifiedTablesLabel.Size = New System.Drawing.Size(111, 14)
        Me.ModifiedTablesLabel.TabIndex = 73
        Me.ModifiedTablesLabel.Text = "Tablas Modificadas"
        '
        'ViewsLabel
        '
        Me.ViewsLabel.AutoSize = True
        Me.ViewsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewsLabel.Location = New System.Drawing.Point(453, 146)
        Me.ViewsLabel.Name = "lb_vistas"
        Me.ViewsLabel.Size = New System.Drawing.Size(42, 14)
        Me.ViewsLabel.TabIndex = 75
        Me.ViewsLabel.Text = "Vistas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 14)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "BD  Diseño"
        '
        'DeletedTablesLabel
        '
        Me.DeletedTablesLabel.AutoSize = True
        Me.DeletedTablesLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletedTablesLabel.Location = New System.Drawing.Point(453, 16)
        Me.DeletedTablesLabel.Name = "lb_eliminadas"
        Me.DeletedTablesLabel.Size = New System.Drawing.Size(104, 14)
        Me.DeletedTablesLabel.TabIndex = 81
        Me.DeletedTablesLabel.Text = "Tablas Eliminadas"
        '
        'SourceDataGroup
        '
        Me.SourceDataGroup.Controls.Add(Me.SourceSqlPortTextBox)
        Me.SourceDataGroup.Controls.Add(Me.SourceSqlPortLabel)
        Me.SourceDataGroup.Controls.Add(Me.SourceKitchenDatabaseTextBox)
        Me.SourceDataGroup.Controls.Add(Me.Label13)
        Me.SourceDataGroup.Controls.Add(Me.SourceDatabaseTextBox)
        Me.SourceDataGroup.Controls.Add(Me.Label6)
        Me.SourceDataGroup.Controls.Add(Me.SourceMachineTextBox)
        Me.SourceDataGroup.Controls.Add(Me.Label1)
        Me.SourceDataGroup.Location = New System.Drawing.Point(10, 12)
        Me.SourceDataGroup.Name = "gp_origen"
        Me.SourceDataGroup.Size = New System.Drawing.Size(466, 143)
        Me.SourceDataGroup.TabIndex = 90
        Me.SourceDataGroup.TabStop = False
        Me.SourceDataGroup.Text = "Datos de Origen"
        '
        'SourceSqlPortTextBox
        '
        Me.SourceSqlPortTextBox.Location = New System.Drawing.Point(116, 46)
        Me.SourceSqlPortTextBox.Name = "PuertoSQLOrigenTellaNoEditorTexto"
        Me.SourceSqlPortTextBox.Size = New System.Drawing.Size(336, 21)
        Me.SourceSqlPortTextBox.TabIndex = 103
        '
        'SourceSqlPortLabel
        '
        Me.SourceSqlPortLabel.AutoSize = True
        Me.SourceSqlPortLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceSqlPortLabel.Location = New System.Drawing.Point(5, 49)
        Me.SourceSqlPortLabel.Name = "PuertoSQLOrigenLabel"
        Me.SourceSqlPortLabel.Size = New System.Drawing.Size(69, 14)
        Me.SourceSqlPortLabel.TabIndex = 102
        Me.SourceSqlPortLabel.Text = "Puerto SQL"
        '
        'SourceKitchenDatabaseTextBox
        '
        Me.SourceKitchenDatabaseTextBox.Location = New System.Drawing.Point(116, 103)
        Me.SourceKitchenDatabaseTextBox.Name = "txt_bd_o_cocina"
        Me.SourceKitchenDatabaseTextBox.Size = New System.Drawing.Size(336, 21)
        Me.SourceKitchenDatabaseTextBox.TabIndex = 101
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 14)
        Me.Label13.TabIndex = 100
        Me.Label13.Text = "BD  Cocina"
        '
        'SourceDatabaseTextBox
        '
        Me.SourceDatabaseTextBox.Location = New System.Drawing.Point(115, 73)
        Me.SourceDatabaseTextBox.Name = "txt_bd_o"
        Me.SourceDatabaseTextBox.Size = New System.Drawing.Size(336, 21)
        Me.SourceDatabaseTextBox.TabIndex = 99
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 14)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Nombre Maquina "
        '
        'SourceMachineTextBox
        '
        Me.SourceMachineTextBox.Location = New System.Drawing.Point(116, 19)
        Me.SourceMachineTextBox.Name = "txt_nmaquina_o"
        Me.SourceMachineTextBox.Size = New System.Drawing.Size(336, 21)
        Me.SourceMachineTextBox.TabIndex = 95
        '
        'TargetDataGroup
        '
        Me.TargetDataGroup.Controls.Add(Me.TargetSqlPortTextBox)
        Me.TargetDataGroup.Controls.Add(Me.Label4)
        Me.TargetDataGroup.Controls.Add(Me.TargetDatabaseTextBox)
        Me.TargetDataGroup.Controls.Add(Me.TargetMachineTextBox)
        Me.TargetDataGroup.Controls.Add(Me.Label2)
        Me.TargetDataGroup.Controls.Add(Me.Label10)
        Me.TargetDataGroup.Location = New System.Drawing.Point(10, 161)
        Me.TargetDataGroup.Name = "gp_destino"
        Me.TargetDataGroup.Size = New System.Drawing.Size(466, 112)
        Me.TargetDataGroup.TabIndex = 91
        Me.TargetDataGroup.TabStop = False
        Me.TargetDataGroup.Text = "Datos de Destino"
        '
        'TargetSqlPortTextBox
        '
        Me.TargetSqlPortTextBox.Location = New System.Drawing.Point(116, 51)
        Me.TargetSqlPortTextBox.Name = "PuertoSQLDestinoTellaNoEditorTexto"
        Me.TargetSqlPortTextBox.Size = New System.Drawing.Size(336, 21)
        Me.TargetSqlPortTextBox.TabIndex = 106
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 14)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "Puerto SQL"
        '
        'TargetDatabaseTextBox
        '
        Me.TargetDatabaseTextBox.Location = New System.Drawing.Point(116, 78)
        Me.TargetDatabaseTextBox.Name = "txt_bd_d"
        Me.TargetDatabaseTextBox.Size = New System.Drawing.Size(336, 21)
        Me.TargetDatabaseTextBox.TabIndex = 104
        '
        'TargetMachineTextBox
        '
        Me.TargetMachineTextBox.Location = New System.Drawing.Point(116, 26)
        Me.TargetMachineTextBox.Name = "txt_nmaquina_d"
        Me.TargetMachineTextBox.Size = New System.Drawing.Size(336, 21)
        Me.TargetMachineTextBox.TabIndex = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 14)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Nombre Maquina "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 14)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "Nombre BD"
        '
        'ConversionParamsGroup
        '
        Me.ConversionParamsGroup.Controls.Add(Me.ConversionPanel)
        Me.ConversionParamsGroup.Controls.Add(Me.CheckButton)
        Me.ConversionParamsGroup.Location = New System.Drawing.Point(12, 302)
        Me.ConversionParamsGroup.Name = "gp_conversion"
        Me.ConversionParamsGroup.Size = New System.Drawing.Size(471, 71)
        Me.ConversionParamsGroup.TabIndex = 92
        Me.ConversionParamsGroup.TabStop = False
        Me.ConversionParamsGroup.Text = "Parámetros Conversión"
        '
        'ConversionPanel
        '
        Me.ConversionPanel.Controls.Add(Me.ConvertButton)
        Me.ConversionPanel.Controls.Add(Me.ChangeReportButton)
        Me.ConversionPanel.Location = New System.Drawing.Point(164, 16)
        Me.ConversionPanel.Name = "PanelConversion"
        Me.ConversionPanel.Size = New System.Drawing.Size(307, 49)
        Me.ConversionPanel.TabIndex = 96
        '
        'ConvertButton
        '
        Me.ConvertButton.Appearance = Appearance34
        Me.ConvertButton.BackColor = System.Drawing.Color.Transparent
        Me.ConvertButton.ConHover = True
        Me.ConvertButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConvertButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ConvertButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvertButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ConvertButton.Image = Nothing
        Me.ConvertButton.Location = New System.Drawing.Point(8, 5)
        Me.ConvertButton.Name = "btn_conversionC"
        Me.ConvertButton.PressedAppearance = Appearance34
        Me.ConvertButton.Size = New System.Drawing.Size(143, 39)
        Me.ConvertButton.TabIndex = 95
        Me.ConvertButton.Text = "CONVERTIR"
        Me.ConvertButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConvertButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ChangeReportButton
        '
        Me.ChangeReportButton.Appearance = Appearance35
        Me.ChangeReportButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeReportButton.ConHover = True
        Me.ChangeReportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeReportButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.ChangeReportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeReportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ChangeReportButton.Image = Nothing
        Me.ChangeReportButton.Location = New System.Drawing.Point(156, 5)
        Me.ChangeReportButton.Name = "btn_listadosC"
        Me.ChangeReportButton.PressedAppearance = Appearance35
        Me.ChangeReportButton.Size = New System.Drawing.Size(143, 39)
        Me.ChangeReportButton.TabIndex = 94
        Me.ChangeReportButton.Text = "LISTADOS CAMBIOS"
        Me.ChangeReportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeReportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TestDataButton
        '
        Me.TestDataButton.Appearance = Appearance36
        Me.TestDataButton.BackColor = System.Drawing.Color.Transparent
        Me.TestDataButton.ConHover = True
        Me.TestDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TestDataButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.TestDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.TestDataButton.Image = Nothing
        Me.TestDataButton.Location = New System.Drawing.Point(5, 110)
        Me.TestDataButton.Name = "btn_datprueba"
        Me.TestDataButton.PressedAppearance = Appearance36
        Me.TestDataButton.Size = New System.Drawing.Size(447, 35)
        Me.TestDataButton.TabIndex = 94
        Me.TestDataButton.Text = "Generar datos de prueba Tpv-Net  (¡¡usar SQL 2019!!)"
        Me.TestDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AdvancedOptionsCheckBox
        '
        Me.AdvancedOptionsCheckBox.AutoSize = True
        Me.AdvancedOptionsCheckBox.Location = New System.Drawing.Point(12, 279)
        Me.AdvancedOptionsCheckBox.Name = "chk_op_avanzadas"
        Me.AdvancedOptionsCheckBox.Size = New System.Drawing.Size(163, 17)
        Me.AdvancedOptionsCheckBox.TabIndex = 68
        Me.AdvancedOptionsCheckBox.Text = "Activar Opciones Avanzadas"
        Me.AdvancedOptionsCheckBox.UseVisualStyleBackColor = True
        '
        'SummaryGroup
        '
        Me.SummaryGroup.Controls.Add(Me.ViewsGrid)
        Me.SummaryGroup.Controls.Add(Me.DeletedTablesGrid)
        Me.SummaryGroup.Controls.Add(Me.ModifiedTablesGrid)
        Me.SummaryGroup.Controls.Add(Me.NewTablesGrid)
        Me.SummaryGroup.Controls.Add(Me.DeletedTablesLabel)
        Me.SummaryGroup.Controls.Add(Me.ViewsLabel)
        Me.SummaryGroup.Controls.Add(Me.ModifiedTablesLabel)
        Me.SummaryGroup.Controls.Add(Me.NewTablesLabel)
        Me.SummaryGroup.Location = New System.Drawing.Point(483, 12)
        Me.SummaryGroup.Name = "gp_resumen"
        Me.SummaryGroup.Size = New System.Drawing.Size(771, 417)
        Me.SummaryGroup.TabIndex = 99
        Me.SummaryGroup.TabStop = False
        Me.SummaryGroup.Text = "Resumen cambios"
        '
        'ViewsGrid
        '
        Me.ViewsGrid.ArribaAbajo = False
        Me.ViewsGrid.AsignarLayoutEdicion = False
        Me.ViewsGrid.AsignarLayoutLectura = False
        Me.ViewsGrid.BloquearEdicion = False
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ViewsGrid.DisplayLayout.Appearance = Appearance37
        Me.ViewsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ViewsGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.ViewsGrid.DisplayLayout.GroupByBox.Appearance = Appearance38
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ViewsGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance39
        Me.ViewsGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance40.BackColor2 = System.Drawing.SystemColors.Control
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ViewsGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance40
        Me.ViewsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ViewsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViewsGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.SystemColors.Highlight
        Appearance42.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ViewsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance42
        Me.ViewsGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ViewsGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Me.ViewsGrid.DisplayLayout.Override.CardAreaAppearance = Appearance43
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Appearance44.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ViewsGrid.DisplayLayout.Override.CellAppearance = Appearance44
        Me.ViewsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ViewsGrid.DisplayLayout.Override.CellPadding = 0
        Appearance45.BackColor = System.Drawing.SystemColors.Control
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.ViewsGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance45
        Appearance46.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ViewsGrid.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.ViewsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ViewsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Me.ViewsGrid.DisplayLayout.Override.RowAppearance = Appearance47
        Me.ViewsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ViewsGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance48
        Me.ViewsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ViewsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ViewsGrid.Location = New System.Drawing.Point(458, 165)
        Me.ViewsGrid.Name = "ug_vistas_mod"
        Me.ViewsGrid.Size = New System.Drawing.Size(309, 238)
        Me.ViewsGrid.TabIndex = 98
        Me.ViewsGrid.Text = "TellaNoGrid4"
        '
        'DeletedTablesGrid
        '
        Me.DeletedTablesGrid.ArribaAbajo = False
        Me.DeletedTablesGrid.AsignarLayoutEdicion = False
        Me.DeletedTablesGrid.AsignarLayoutLectura = False
        Me.DeletedTablesGrid.BloquearEdicion = False
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DeletedTablesGrid.DisplayLayout.Appearance = Appearance49
        Me.DeletedTablesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DeletedTablesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance50.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance50.BorderColor = System.Drawing.SystemColors.Window
        Me.DeletedTablesGrid.DisplayLayout.GroupByBox.Appearance = Appearance50
        Appearance51.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DeletedTablesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance51
        Me.DeletedTablesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance52.BackColor2 = System.Drawing.SystemColors.Control
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DeletedTablesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance52
        Me.DeletedTablesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DeletedTablesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeletedTablesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance53
        Appearance54.BackColor = System.Drawing.SystemColors.Highlight
        Appearance54.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DeletedTablesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance54
        Me.DeletedTablesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DeletedTablesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Me.DeletedTablesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance55
        Appearance56.BorderColor = System.Drawing.Color.Silver
        Appearance56.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DeletedTablesGrid.DisplayLayout.Override.CellAppearance = Appearance56
        Me.DeletedTablesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.DeletedTablesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance57.BackColor = System.Drawing.SystemColors.Control
        Appearance57.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance57.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.BorderColor = System.Drawing.SystemColors.Window
        Me.DeletedTablesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance57
        Appearance58.TextHAlign = Infragistics.Win.HAlign.Left
        Me.DeletedTablesGrid.DisplayLayout.Override.HeaderAppearance = Appearance58
        Me.DeletedTablesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DeletedTablesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.Color.Silver
        Me.DeletedTablesGrid.DisplayLayout.Override.RowAppearance = Appearance59
        Me.DeletedTablesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance60.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DeletedTablesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance60
        Me.DeletedTablesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DeletedTablesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DeletedTablesGrid.Location = New System.Drawing.Point(456, 32)
        Me.DeletedTablesGrid.Name = "ug_teliminadas"
        Me.DeletedTablesGrid.Size = New System.Drawing.Size(311, 111)
        Me.DeletedTablesGrid.TabIndex = 97
        Me.DeletedTablesGrid.Text = "TellaNoGrid3"
        '
        'ModifiedTablesGrid
        '
        Me.ModifiedTablesGrid.ArribaAbajo = False
        Me.ModifiedTablesGrid.AsignarLayoutEdicion = False
        Me.ModifiedTablesGrid.AsignarLayoutLectura = False
        Me.ModifiedTablesGrid.BloquearEdicion = False
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ModifiedTablesGrid.DisplayLayout.Appearance = Appearance61
        Me.ModifiedTablesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ModifiedTablesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance62.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.ModifiedTablesGrid.DisplayLayout.GroupByBox.Appearance = Appearance62
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ModifiedTablesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance63
        Me.ModifiedTablesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance64.BackColor2 = System.Drawing.SystemColors.Control
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ModifiedTablesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance64
        Me.ModifiedTablesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ModifiedTablesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModifiedTablesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ModifiedTablesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.ModifiedTablesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ModifiedTablesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Me.ModifiedTablesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance67
        Appearance68.BorderColor = System.Drawing.Color.Silver
        Appearance68.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ModifiedTablesGrid.DisplayLayout.Override.CellAppearance = Appearance68
        Me.ModifiedTablesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ModifiedTablesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance69.BackColor = System.Drawing.SystemColors.Control
        Appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance69.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance69.BorderColor = System.Drawing.SystemColors.Window
        Me.ModifiedTablesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance69
        Appearance70.TextHAlign = Infragistics.Win.HAlign.Left
        Me.ModifiedTablesGrid.DisplayLayout.Override.HeaderAppearance = Appearance70
        Me.ModifiedTablesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ModifiedTablesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Me.ModifiedTablesGrid.DisplayLayout.Override.RowAppearance = Appearance71
        Me.ModifiedTablesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ModifiedTablesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance72
        Me.ModifiedTablesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ModifiedTablesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ModifiedTablesGrid.Location = New System.Drawing.Point(10, 163)
        Me.ModifiedTablesGrid.Name = "ug_tmod"
        Me.ModifiedTablesGrid.Size = New System.Drawing.Size(438, 240)
        Me.ModifiedTablesGrid.TabIndex = 96
        Me.ModifiedTablesGrid.Text = "TellaNoGrid2"
        '
        'NewTablesGrid
        '
        Me.NewTablesGrid.ArribaAbajo = False
        Me.NewTablesGrid.AsignarLayoutEdicion = False
        Me.NewTablesGrid.AsignarLayoutLectura = False
        Me.NewTablesGrid.BloquearEdicion = False
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.NewTablesGrid.DisplayLayout.Appearance = Appearance73
        Me.NewTablesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NewTablesGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance74.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance74.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance74.BorderColor = System.Drawing.SystemColors.Window
        Me.NewTablesGrid.DisplayLayout.GroupByBox.Appearance = Appearance74
        Appearance75.ForeColor = System.Drawing.SystemColors.GrayText
        Me.NewTablesGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance75
        Me.NewTablesGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance76.BackColor2 = System.Drawing.SystemColors.Control
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance76.ForeColor = System.Drawing.SystemColors.GrayText
        Me.NewTablesGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance76
        Me.NewTablesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.NewTablesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Appearance77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NewTablesGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.SystemColors.Highlight
        Appearance78.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.NewTablesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance78
        Me.NewTablesGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.NewTablesGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Me.NewTablesGrid.DisplayLayout.Override.CardAreaAppearance = Appearance79
        Appearance80.BorderColor = System.Drawing.Color.Silver
        Appearance80.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.NewTablesGrid.DisplayLayout.Override.CellAppearance = Appearance80
        Me.NewTablesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.NewTablesGrid.DisplayLayout.Override.CellPadding = 0
        Appearance81.BackColor = System.Drawing.SystemColors.Control
        Appearance81.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance81.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance81.BorderColor = System.Drawing.SystemColors.Window
        Me.NewTablesGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance81
        Appearance82.TextHAlign = Infragistics.Win.HAlign.Left
        Me.NewTablesGrid.DisplayLayout.Override.HeaderAppearance = Appearance82
        Me.NewTablesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.NewTablesGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.Color.Silver
        Me.NewTablesGrid.DisplayLayout.Override.RowAppearance = Appearance83
        Me.NewTablesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLight
        Me.NewTablesGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance84
        Me.NewTablesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.NewTablesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.NewTablesGrid.Location = New System.Drawing.Point(8, 33)
        Me.NewTablesGrid.Name = "ug_tnuevas"
        Me.NewTablesGrid.Size = New System.Drawing.Size(440, 110)
        Me.NewTablesGrid.TabIndex = 95
        Me.NewTablesGrid.Text = "TellaNoGrid1"
        '
        'StructureParamsGroup
        '
        Me.StructureParamsGroup.Controls.Add(Me.KitchenStructureButton)
        Me.StructureParamsGroup.Controls.Add(Me.Label12)
        Me.StructureParamsGroup.Controls.Add(Me.VersionTextBox)
        Me.StructureParamsGroup.Controls.Add(Me.Label11)
        Me.StructureParamsGroup.Controls.Add(Me.DataIdTextBox)
        Me.StructureParamsGroup.Controls.Add(Me.StructureButton)
        Me.StructureParamsGroup.Location = New System.Drawing.Point(10, 545)
        Me.StructureParamsGroup.Name = "gp_estructura"
        Me.StructureParamsGroup.Size = New System.Drawing.Size(498, 66)
        Me.StructureParamsGroup.TabIndex = 96
        Me.StructureParamsGroup.TabStop = False
        Me.StructureParamsGroup.Text = "Parámetros Estructura"
        '
        'KitchenStructureButton
        '
        Me.KitchenStructureButton.Appearance = Appearance85
        Me.KitchenStructureButton.BackColor = System.Drawing.Color.Transparent
        Me.KitchenStructureButton.ConHover = True
        Me.KitchenStructureButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KitchenStructureButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.KitchenStructureButton.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.KitchenStructureButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.KitchenStructureButton.Image = Nothing
        Me.KitchenStructureButton.Location = New System.Drawing.Point(350, 18)
        Me.KitchenStructureButton.Name = "btn_estructura_cocina"
        Me.KitchenStructureButton.PressedAppearance = Appearance85
        Me.KitchenStructureButton.Size = New System.Drawing.Size(139, 40)
        Me.KitchenStructureButton.TabIndex = 102
        Me.KitchenStructureButton.Text = "CREAR ESTRUCTURA COCINA"
        Me.KitchenStructureButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KitchenStructureButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 14)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Nº Versión"
        '
        'VersionTextBox
        '
        Me.VersionTextBox.Location = New System.Drawing.Point(13, 35)
        Me.VersionTextBox.Name = "txt_version"
        Me.VersionTextBox.Size = New System.Drawing.Size(80, 21)
        Me.VersionTextBox.TabIndex = 100
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(96, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 14)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Nº Id Datos"
        '
        'DataIdTextBox
        '
        Me.DataIdTextBox.Location = New System.Drawing.Point(99, 35)
        Me.DataIdTextBox.Name = "txt_idDatos"
        Me.DataIdTextBox.Size = New System.Drawing.Size(80, 21)
        Me.DataIdTextBox.TabIndex = 98
        '
        'StructureButton
        '
        Me.StructureButton.Appearance = Appearance86
        Me.StructureButton.BackColor = System.Drawing.Color.Transparent
        Me.StructureButton.ConHover = True
        Me.StructureButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StructureButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Office2003
        Me.StructureButton.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.StructureButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.StructureButton.Image = Nothing
        Me.StructureButton.Location = New System.Drawing.Point(186, 18)
        Me.StructureButton.Name = "btn_estructura"
        Me.StructureButton.PressedAppearance = Appearance86
        Me.StructureButton.Size = New System.Drawing.Size(147, 40)
        Me.StructureButton.TabIndex = 97
        Me.StructureButton.Text = "CREAR ESTRUCTURA TPV-NET"
        Me.StructureButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StructureButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LogListBox
        '
        Me.LogListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogListBox.ItemHeight = 16
        Me.LogListBox.Location = New System.Drawing.Point(541, 435)
        Me.LogListBox.Name = "ListBox1"
        Me.LogListBox.Size = New System.Drawing.Size(713, 212)
        Me.LogListBox.TabIndex = 100
        '
        'ClearLogButton
        '
        Me.ClearLogButton.CausesValidation = False
        Me.ClearLogButton.Image = My.Resources.Resources.Image52
        Me.ClearLogButton.Location = New System.Drawing.Point(507, 435)
        Me.ClearLogButton.Name = "ButtonBorraLog"
        Me.ClearLogButton.Size = New System.Drawing.Size(30, 23)
        Me.ClearLogButton.TabIndex = 101
        Me.ClearLogButton.TabStop = False
        Me.ClearLogButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TestDataPortTextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TestDataButton)
        Me.GroupBox1.Controls.Add(Me.TestDataMachineTextBox)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 379)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(466, 151)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos de Prueba"
        '
        'TestDataPortTextBox
        '
        Me.TestDataPortTextBox.Location = New System.Drawing.Point(116, 53)
        Me.TestDataPortTextBox.Name = "DatosPruebaPuertoTellaNoEditorTexto"
        Me.TestDataPortTextBox.Size = New System.Drawing.Size(336, 21)
        Me.TestDataPortTextBox.TabIndex = 106
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 14)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "Puerto SQL"
        '
        'TestDataMachineTextBox
        '
        Me.TestDataMachineTextBox.Location = New System.Drawing.Point(116, 26)
        Me.TestDataMachineTextBox.Name = "DatosPruebaMaquinaTellaNoEditorTexto"
        Me.TestDataMachineTextBox.Size = New System.Drawing.Size(336, 21)
        Me.TestDataMachineTextBox.TabIndex = 100
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 14)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "Nombre Maquina "
        '
        'ConversionDatosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 658)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ClearLogButton)
        Me.Controls.Add(Me.StructureParamsGroup)
        Me.Controls.Add(Me.AdvancedOptionsCheckBox)
        Me.Controls.Add(Me.SummaryGroup)
        Me.Controls.Add(Me.ConversionParamsGroup)
        Me.Controls.Add(Me.TargetDataGroup)
        Me.Controls.Add(Me.SourceDataGroup)
        Me.Controls.Add(Me.LogListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormConversionDatos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conversión de datos "
        Me.SourceDataGroup.ResumeLayout(False)
        Me.SourceDataGroup.PerformLayout()
        CType(Me.SourceSqlPortTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceKitchenDatabaseTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceDatabaseTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SourceMachineTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TargetDataGroup.ResumeLayout(False)
        Me.TargetDataGroup.PerformLayout()
        CType(Me.TargetSqlPortTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetDatabaseTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetMachineTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConversionParamsGroup.ResumeLayout(False)
        Me.ConversionPanel.ResumeLayout(False)
        Me.SummaryGroup.ResumeLayout(False)
        Me.SummaryGroup.PerformLayout()
        CType(Me.ViewsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeletedTablesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModifiedTablesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewTablesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StructureParamsGroup.ResumeLayout(False)
        Me.StructureParamsGroup.PerformLayout()
        CType(Me.VersionTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataIdTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TestDataPortTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TestDataMachineTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoFocusButtonOne As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButtonTwo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoFocusButtonThree As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TitleLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GridOne As CapaUtil.TellaNoGrid
    Friend WithEvents GridTwo As CapaUtil.TellaNoGrid
    Friend WithEvents GridThree As CapaUtil.TellaNoGrid
    Friend WithEvents NewTablesLabel As System.Windows.Forms.Label
    Friend WithEvents ModifiedTablesLabel As System.Windows.Forms.Label
    Friend WithEvents ViewsLabel As System.Windows.Forms.Label
    Friend WithEvents NoFocusButtonFour As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EditorOne As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridFour As CapaUtil.TellaNoGrid
    Friend WithEvents DeletedTablesLabel As System.Windows.Forms.Label
    Friend WithEvents NoFocusButtonFive As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EditorTwo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorThree As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorFour As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorFive As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SourceDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TargetDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditorSix As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorSeven As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorEight As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EditorNine As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EditorTen As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConversionParamsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdvancedOptionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SourceDatabaseTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SourceMachineTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TargetDatabaseTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TargetMachineTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ConvertButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChangeReportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CheckButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NewTablesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ModifiedTablesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeletedTablesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ViewsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StructureButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StructureParamsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataIdTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents VersionTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TestDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SourceKitchenDatabaseTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents KitchenStructureButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConversionPanel As System.Windows.Forms.Panel
    Friend WithEvents LogListBox As System.Windows.Forms.ListBox
    Friend WithEvents ClearLogButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SourceSqlPortTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SourceSqlPortLabel As System.Windows.Forms.Label
    Friend WithEvents TargetSqlPortTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TestDataPortTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TestDataMachineTextBox As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
