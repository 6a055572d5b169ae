<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class WristbandConfigForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TipoDispositivo = New CapaUtil.TellaNoEditorOption()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigPulseras()
        Me.TerminalLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StopBitsLabel = New System.Windows.Forms.Label()
        Me.Num_Bits_Paro = New CapaUtil.TellaNoEditorCombo()
        Me.BitsLabel = New System.Windows.Forms.Label()
        Me.Num_Bits = New CapaUtil.TellaNoEditorCombo()
        Me.ParityLabel = New System.Windows.Forms.Label()
        Me.Paridad = New CapaUtil.TellaNoEditorCombo()
        Me.SpeedLabel = New System.Windows.Forms.Label()
        Me.Velocidad_Transmision = New CapaUtil.TellaNoEditorCombo()
        Me.PortsLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.FindPortButton = New CapaUtil.TellaNoBotonClick()
        Me.PortNumberLabel = New System.Windows.Forms.Label()
        Me.Num_Puerto = New CapaUtil.TellaNoEditorNumerico()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TipoDispositivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Num_Bits_Paro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Bits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paridad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Velocidad_Transmision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(759, 390)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(733, 304)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TipoDispositivo)
        Me.GroupBox2.Controls.Add(Me.TerminalLabel)
        Me.GroupBox2.Controls.Add(Me.Terminal)
        Me.GroupBox2.Controls.Add(Me.LblTerminal)
        Me.GroupBox2.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(695, 147)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Tipo de dispositivo:"
        '
        'TipoDispositivo
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Me.TipoDispositivo.Appearance = Appearance3
        Me.TipoDispositivo.BackColor = System.Drawing.Color.Transparent
        Me.TipoDispositivo.BloquearEdicion = False
        Me.TipoDispositivo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TipoDispositivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "TipoDispositivo", True))
        Me.TipoDispositivo.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Pulsera serie"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Pulsera magnética Sharp"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Pulsera magnética Galvonia"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Pulsera proximidad Galvonia"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Emulación Teclado"
        Me.TipoDispositivo.Items.Add(ValueListItem1)
        Me.TipoDispositivo.Items.Add(ValueListItem2)
        Me.TipoDispositivo.Items.Add(ValueListItem3)
        Me.TipoDispositivo.Items.Add(ValueListItem4)
        Me.TipoDispositivo.Items.Add(ValueListItem5)
        Me.TipoDispositivo.ItemSpacingVertical = 3
        Me.TipoDispositivo.Location = New System.Drawing.Point(186, 48)
        Me.TipoDispositivo.Name = "TipoDispositivo"
        Me.TipoDispositivo.Size = New System.Drawing.Size(302, 93)
        Me.TipoDispositivo.TabIndex = 2
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_PulserasProximidad"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigPulseras"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(300, 17)
        Me.TerminalLabel.Name = "LAsociadoTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(334, 20)
        Me.TerminalLabel.TabIndex = 87
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLabel.UseMnemonic = False
        '
        'Terminal
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Appearance17.FontData.BoldAsString = "False"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 8.0!
        Me.Terminal.Appearance = Appearance17
        Me.Terminal.AutoSize = False
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(186, 17)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(67, 20)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTerminal.Location = New System.Drawing.Point(15, 20)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(259, 17)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 85
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.StopBitsLabel)
        Me.GroupBox1.Controls.Add(Me.Num_Bits_Paro)
        Me.GroupBox1.Controls.Add(Me.BitsLabel)
        Me.GroupBox1.Controls.Add(Me.Num_Bits)
        Me.GroupBox1.Controls.Add(Me.ParityLabel)
        Me.GroupBox1.Controls.Add(Me.Paridad)
        Me.GroupBox1.Controls.Add(Me.SpeedLabel)
        Me.GroupBox1.Controls.Add(Me.Velocidad_Transmision)
        Me.GroupBox1.Controls.Add(Me.PortsLabel)
        Me.GroupBox1.Controls.Add(Me.FindPortButton)
        Me.GroupBox1.Controls.Add(Me.PortNumberLabel)
        Me.GroupBox1.Controls.Add(Me.Num_Puerto)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(20, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(695, 127)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuración del puerto serie"
        '
        'StopBitsLabel
        '
        Me.StopBitsLabel.AutoSize = True
        Me.StopBitsLabel.BackColor = System.Drawing.Color.Transparent
        Me.StopBitsLabel.ForeColor = System.Drawing.Color.Black
        Me.StopBitsLabel.Location = New System.Drawing.Point(364, 96)
        Me.StopBitsLabel.Name = "Num_Bits_ParoLabel"
        Me.StopBitsLabel.Size = New System.Drawing.Size(141, 15)
        Me.StopBitsLabel.TabIndex = 96
        Me.StopBitsLabel.Text = "Número de Bits de Paro"
        '
        'Num_Bits_Paro
        '
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.BackColorDisabled = System.Drawing.Color.White
        Appearance40.FontData.BoldAsString = "False"
        Me.Num_Bits_Paro.Appearance = Appearance40
        Me.Num_Bits_Paro.AutoSize = False
        Me.Num_Bits_Paro.BackColor = System.Drawing.Color.White
        Me.Num_Bits_Paro.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Bits_Paro", True))
        Me.Num_Bits_Paro.Location = New System.Drawing.Point(524, 94)
        Me.Num_Bits_Paro.Name = "Num_Bits_Paro"
        Me.Num_Bits_Paro.Size = New System.Drawing.Size(131, 20)
        Me.Num_Bits_Paro.TabIndex = 97
        '
        'BitsLabel
        '
        Me.BitsLabel.AutoSize = True
        Me.BitsLabel.BackColor = System.Drawing.Color.Transparent
        Me.BitsLabel.ForeColor = System.Drawing.Color.Black
        Me.BitsLabel.Location = New System.Drawing.Point(36, 96)
        Me.BitsLabel.Name = "Num_BitsLabel"
        Me.BitsLabel.Size = New System.Drawing.Size(94, 15)
        Me.BitsLabel.TabIndex = 95
        Me.BitsLabel.Text = "Número de Bits"
        '
        'Num_Bits
        '
        Appearance38.BackColor = System.Drawing.Color.White
        Appearance38.BackColorDisabled = System.Drawing.Color.White
        Appearance38.FontData.BoldAsString = "False"
        Me.Num_Bits.Appearance = Appearance38
        Me.Num_Bits.AutoSize = False
        Me.Num_Bits.BackColor = System.Drawing.Color.White
        Me.Num_Bits.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Bits", True))
        Me.Num_Bits.Location = New System.Drawing.Point(207, 94)
        Me.Num_Bits.Name = "Num_Bits"
        Me.Num_Bits.Size = New System.Drawing.Size(144, 20)
        Me.Num_Bits.TabIndex = 96
        '
        'ParityLabel
        '
        Me.ParityLabel.AutoSize = True
        Me.ParityLabel.BackColor = System.Drawing.Color.Transparent
        Me.ParityLabel.ForeColor = System.Drawing.Color.Black
        Me.ParityLabel.Location = New System.Drawing.Point(437, 65)
        Me.ParityLabel.Name = "ParidadLabel"
        Me.ParityLabel.Size = New System.Drawing.Size(51, 15)
        Me.ParityLabel.TabIndex = 94
        Me.ParityLabel.Text = "Paridad"
        '
        'Paridad
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorDisabled = System.Drawing.Color.White
        Appearance23.FontData.BoldAsString = "False"
        Me.Paridad.Appearance = Appearance23
        Me.Paridad.AutoSize = False
        Me.Paridad.BackColor = System.Drawing.Color.White
        Me.Paridad.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Paridad", True))
        Me.Paridad.Location = New System.Drawing.Point(524, 63)
        Me.Paridad.Name = "Paridad"
        Me.Paridad.Size = New System.Drawing.Size(131, 20)
        Me.Paridad.TabIndex = 95
        '
        'SpeedLabel
        '
        Me.SpeedLabel.AutoSize = True
        Me.SpeedLabel.BackColor = System.Drawing.Color.Transparent
        Me.SpeedLabel.ForeColor = System.Drawing.Color.Black
        Me.SpeedLabel.Location = New System.Drawing.Point(36, 65)
        Me.SpeedLabel.Name = "Velocidad_TransmisionLabel"
        Me.SpeedLabel.Size = New System.Drawing.Size(152, 15)
        Me.SpeedLabel.TabIndex = 93
        Me.SpeedLabel.Text = "Velocidad de Transmisión"
        '
        'Velocidad_Transmision
        '
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BackColorDisabled = System.Drawing.Color.White
        Appearance39.FontData.BoldAsString = "False"
        Me.Velocidad_Transmision.Appearance = Appearance39
        Me.Velocidad_Transmision.AutoSize = False
        Me.Velocidad_Transmision.BackColor = System.Drawing.Color.White
        Me.Velocidad_Transmision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Velocidad_Transmision", True))
        Me.Velocidad_Transmision.Location = New System.Drawing.Point(207, 63)
        Me.Velocidad_Transmision.Name = "Velocidad_Transmision"
        Me.Velocidad_Transmision.Size = New System.Drawing.Size(144, 20)
        Me.Velocidad_Transmision.TabIndex = 94
        '
        'PortsLabel
        '
        Me.PortsLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PortsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortsLabel.Cfg01_ControlEnlace = Nothing
        Me.PortsLabel.cfg02_TablaLectura = Nothing
        Me.PortsLabel.cfg03_ColumnaLectura = Nothing
        Me.PortsLabel.cfg04_ColumnaMostrar = Nothing
        Me.PortsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortsLabel.Location = New System.Drawing.Point(321, 32)
        Me.PortsLabel.Name = "LblPuertos"
        Me.PortsLabel.Size = New System.Drawing.Size(334, 20)
        Me.PortsLabel.TabIndex = 93
        Me.PortsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PortsLabel.UseMnemonic = False
        '
        'FindPortButton
        '
        Me.FindPortButton.CausesValidation = False
        Me.FindPortButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindPortButton.Location = New System.Drawing.Point(280, 32)
        Me.FindPortButton.Name = "BuscarBalanza"
        Me.FindPortButton.Size = New System.Drawing.Size(35, 20)
        Me.FindPortButton.TabIndex = 86
        Me.FindPortButton.TabStop = False
        Me.FindPortButton.Text = "..."
        Me.FindPortButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FindPortButton.UseVisualStyleBackColor = True
        '
        'PortNumberLabel
        '
        Me.PortNumberLabel.AutoSize = True
        Me.PortNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.PortNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.PortNumberLabel.Location = New System.Drawing.Point(36, 35)
        Me.PortNumberLabel.Name = "LblNum_Puerto"
        Me.PortNumberLabel.Size = New System.Drawing.Size(148, 15)
        Me.PortNumberLabel.TabIndex = 2
        Me.PortNumberLabel.Text = "Número de Puerto (COM)"
        '
        'Num_Puerto
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Appearance34.FontData.BoldAsString = "False"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 8.0!
        Me.Num_Puerto.Appearance = Appearance34
        Me.Num_Puerto.AutoSize = False
        Me.Num_Puerto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Num_Puerto", True))
        Me.Num_Puerto.Location = New System.Drawing.Point(207, 32)
        Me.Num_Puerto.Name = "Num_Puerto"
        Me.Num_Puerto.Size = New System.Drawing.Size(67, 20)
        Me.Num_Puerto.TabIndex = 3
        Me.Num_Puerto.Value = Nothing
        '
        'MainTabs
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance22
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance37.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance37.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance37
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance14
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(12, 48)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(737, 330)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(733, 304)
        '
        'WristbandConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(759, 390)
        Me.Name = "FormConfigPulseras"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TipoDispositivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Num_Bits_Paro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Bits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paridad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Velocidad_Transmision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Puerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigPulseras
    Friend WithEvents Num_Puerto As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FindPortButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PortNumberLabel As Label
    Friend WithEvents LblTerminal As Label
    Friend WithEvents PortsLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Num_Bits_Paro As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Num_Bits As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Paridad As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Velocidad_Transmision As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Label1 As Label
    Friend WithEvents TipoDispositivo As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents StopBitsLabel As Label
    Friend WithEvents BitsLabel As Label
    Friend WithEvents ParityLabel As Label
    Friend WithEvents SpeedLabel As Label
End Class
