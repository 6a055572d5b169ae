<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHerramientasSQL
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gp_conex = New System.Windows.Forms.GroupBox()
        Me.PuertoConexionBD = New System.Windows.Forms.TextBox()
        Me.OpcionesAvanzadasPuertoLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ServidorConexBDText = New System.Windows.Forms.TextBox()
        Me.OpcionesAvanzadasConexBDCheck = New System.Windows.Forms.CheckBox()
        Me.tab_utils = New System.Windows.Forms.TabControl()
        Me.utils = New System.Windows.Forms.TabPage()
        Me.PanelUtiliaddesBD = New System.Windows.Forms.Panel()
        Me.gp_opciones = New System.Windows.Forms.GroupBox()
        Me.chk_utils = New CapaUtil.TellaNoEditorOption()
        Me.ParametrosComandosBDGroupBox = New System.Windows.Forms.GroupBox()
        Me.Param3ComandosBD_Label = New System.Windows.Forms.Label()
        Me.Param3ComandosBD_TextBox = New System.Windows.Forms.TextBox()
        Me.Param2BusquedaComandosBD_Boton = New System.Windows.Forms.Button()
        Me.AceptarComandoBDButton = New System.Windows.Forms.Button()
        Me.Param1BusquedaComandosBD_Boton = New System.Windows.Forms.Button()
        Me.ComandoBD_NombreBDLabel = New System.Windows.Forms.Label()
        Me.Param2ComandosBD_Label = New System.Windows.Forms.Label()
        Me.Param2ComandosBD_TextBox = New System.Windows.Forms.TextBox()
        Me.Param1ComandosBD_Label = New System.Windows.Forms.Label()
        Me.Param1ComandosBD_TextBox = New System.Windows.Forms.TextBox()
        Me.BasesDeDatosParamCombo = New System.Windows.Forms.ComboBox()
        Me.windows = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonActivarTLS12 = New System.Windows.Forms.Button()
        Me.btn_hosts = New System.Windows.Forms.Button()
        Me.btn_cfg_reg = New System.Windows.Forms.Button()
        Me.btn_usuarios = New System.Windows.Forms.Button()
        Me.gp_puertos = New System.Windows.Forms.GroupBox()
        Me.btn_comprobarIP = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_puertoval = New System.Windows.Forms.TextBox()
        Me.btn_list = New System.Windows.Forms.Button()
        Me.btn_open = New System.Windows.Forms.Button()
        Me.btn_listen = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk_opavan_firewall = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_puertoWCF = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_sqlBrowser = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_sqlServer = New System.Windows.Forms.TextBox()
        Me.btn_config_firewall = New System.Windows.Forms.Button()
        Me.fich = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btn_copias = New System.Windows.Forms.Button()
        Me.dg_copias = New System.Windows.Forms.DataGridView()
        Me.ConectarBDButton = New System.Windows.Forms.Button()
        Me.FBD_directorio = New System.Windows.Forms.FolderBrowserDialog()
        Me.lbl_proceso = New Infragistics.Win.Misc.UltraLabel()
        Me.OFD_fichero = New System.Windows.Forms.OpenFileDialog()
        Me.SalirButton = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TituloUltraLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.PanelPpal = New System.Windows.Forms.Panel()
        Me.gp_conex.SuspendLayout()
        Me.tab_utils.SuspendLayout()
        Me.utils.SuspendLayout()
        Me.PanelUtiliaddesBD.SuspendLayout()
        Me.gp_opciones.SuspendLayout()
        CType(Me.chk_utils, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ParametrosComandosBDGroupBox.SuspendLayout()
        Me.windows.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gp_puertos.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fich.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dg_copias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'gp_conex
        '
        Me.gp_conex.Controls.Add(Me.PuertoConexionBD)
        Me.gp_conex.Controls.Add(Me.OpcionesAvanzadasPuertoLabel)
        Me.gp_conex.Controls.Add(Me.Label1)
        Me.gp_conex.Controls.Add(Me.ServidorConexBDText)
        Me.gp_conex.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gp_conex.Location = New System.Drawing.Point(8, 433)
        Me.gp_conex.Name = "gp_conex"
        Me.gp_conex.Size = New System.Drawing.Size(698, 99)
        Me.gp_conex.TabIndex = 6
        Me.gp_conex.TabStop = False
        Me.gp_conex.Text = "Cadena de Conexión SQL"
        '
        'PuertoConexionBD
        '
        Me.PuertoConexionBD.Location = New System.Drawing.Point(123, 60)
        Me.PuertoConexionBD.Name = "PuertoConexionBD"
        Me.PuertoConexionBD.Size = New System.Drawing.Size(233, 21)
        Me.PuertoConexionBD.TabIndex = 9
        Me.PuertoConexionBD.Text = "60012"
        '
        'OpcionesAvanzadasPuertoLabel
        '
        Me.OpcionesAvanzadasPuertoLabel.AutoSize = True
        Me.OpcionesAvanzadasPuertoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcionesAvanzadasPuertoLabel.Location = New System.Drawing.Point(32, 63)
        Me.OpcionesAvanzadasPuertoLabel.Name = "OpcionesAvanzadasPuertoLabel"
        Me.OpcionesAvanzadasPuertoLabel.Size = New System.Drawing.Size(45, 15)
        Me.OpcionesAvanzadasPuertoLabel.TabIndex = 7
        Me.OpcionesAvanzadasPuertoLabel.Text = "Puerto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Servidor SQL"
        '
        'ServidorConexBDText
        '
        Me.ServidorConexBDText.Location = New System.Drawing.Point(124, 21)
        Me.ServidorConexBDText.Name = "ServidorConexBDText"
        Me.ServidorConexBDText.Size = New System.Drawing.Size(233, 21)
        Me.ServidorConexBDText.TabIndex = 0
        Me.ServidorConexBDText.Text = "localhost"
        '
        'OpcionesAvanzadasConexBDCheck
        '
        Me.OpcionesAvanzadasConexBDCheck.AutoSize = True
        Me.OpcionesAvanzadasConexBDCheck.Location = New System.Drawing.Point(8, 410)
        Me.OpcionesAvanzadasConexBDCheck.Name = "OpcionesAvanzadasConexBDCheck"
        Me.OpcionesAvanzadasConexBDCheck.Size = New System.Drawing.Size(127, 17)
        Me.OpcionesAvanzadasConexBDCheck.TabIndex = 8
        Me.OpcionesAvanzadasConexBDCheck.Text = "Opciones Avanzadas"
        Me.OpcionesAvanzadasConexBDCheck.UseVisualStyleBackColor = True
        '
        'tab_utils
        '
        Me.tab_utils.Controls.Add(Me.utils)
        Me.tab_utils.Controls.Add(Me.windows)
        Me.tab_utils.Controls.Add(Me.fich)
        Me.tab_utils.Location = New System.Drawing.Point(8, 3)
        Me.tab_utils.Name = "tab_utils"
        Me.tab_utils.SelectedIndex = 0
        Me.tab_utils.Size = New System.Drawing.Size(698, 368)
        Me.tab_utils.TabIndex = 9
        '
        'utils
        '
        Me.utils.Controls.Add(Me.PanelUtiliaddesBD)
        Me.utils.Location = New System.Drawing.Point(4, 22)
        Me.utils.Name = "utils"
        Me.utils.Size = New System.Drawing.Size(690, 342)
        Me.utils.TabIndex = 5
        Me.utils.Text = "Utilidades Base de Datos"
        Me.utils.UseVisualStyleBackColor = True
        '
        'PanelUtiliaddesBD
        '
        Me.PanelUtiliaddesBD.Controls.Add(Me.gp_opciones)
        Me.PanelUtiliaddesBD.Controls.Add(Me.ParametrosComandosBDGroupBox)
        Me.PanelUtiliaddesBD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelUtiliaddesBD.Location = New System.Drawing.Point(0, 0)
        Me.PanelUtiliaddesBD.Name = "PanelUtiliaddesBD"
        Me.PanelUtiliaddesBD.Size = New System.Drawing.Size(690, 342)
        Me.PanelUtiliaddesBD.TabIndex = 1
        '
        'gp_opciones
        '
        Me.gp_opciones.Controls.Add(Me.chk_utils)
        Me.gp_opciones.Location = New System.Drawing.Point(7, 11)
        Me.gp_opciones.Name = "gp_opciones"
        Me.gp_opciones.Size = New System.Drawing.Size(231, 321)
        Me.gp_opciones.TabIndex = 0
        Me.gp_opciones.TabStop = False
        Me.gp_opciones.Text = "Opciones"
        '
        'chk_utils
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.chk_utils.Appearance = Appearance1
        Me.chk_utils.BackColor = System.Drawing.Color.Transparent
        Me.chk_utils.BloquearEdicion = False
        Me.chk_utils.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.chk_utils.ItemAppearance = Appearance2
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Copiar BD"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Renombrar BD"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Eliminar BD"
        ValueListItem4.DataValue = CType(3, Short)
        ValueListItem4.DisplayText = "Restaurar .bak"
        ValueListItem5.DataValue = CType(4, Short)
        ValueListItem5.DisplayText = "Restaurar .mdf"
        ValueListItem6.DataValue = CType(5, Short)
        ValueListItem6.DisplayText = "Obtener Info BD"
        ValueListItem7.DataValue = CType(6, Short)
        ValueListItem7.DisplayText = "Resetear Passwords"
        ValueListItem8.DataValue = CType(7, Short)
        ValueListItem8.DisplayText = "Reducir Log"
        ValueListItem9.DataValue = CType(8, Short)
        ValueListItem9.DisplayText = "Reindexar BD"
        ValueListItem10.DataValue = CType(9, Short)
        ValueListItem10.DisplayText = "Ejecutar Consulta"
        ValueListItem11.DataValue = CType(10, Short)
        ValueListItem11.DisplayText = "Generar bdp_sqlreader"
        Me.chk_utils.Items.Add(ValueListItem1)
        Me.chk_utils.Items.Add(ValueListItem2)
        Me.chk_utils.Items.Add(ValueListItem3)
        Me.chk_utils.Items.Add(ValueListItem4)
        Me.chk_utils.Items.Add(ValueListItem5)
        Me.chk_utils.Items.Add(ValueListItem6)
        Me.chk_utils.Items.Add(ValueListItem7)
        Me.chk_utils.Items.Add(ValueListItem8)
        Me.chk_utils.Items.Add(ValueListItem9)
        Me.chk_utils.Items.Add(ValueListItem10)
        Me.chk_utils.Items.Add(ValueListItem11)
        Me.chk_utils.ItemSpacingVertical = 5
        Me.chk_utils.Location = New System.Drawing.Point(17, 24)
        Me.chk_utils.Name = "chk_utils"
        Me.chk_utils.Size = New System.Drawing.Size(208, 291)
        Me.chk_utils.TabIndex = 0
        '
        'ParametrosComandosBDGroupBox
        '
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param3ComandosBD_Label)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param3ComandosBD_TextBox)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param2BusquedaComandosBD_Boton)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.AceptarComandoBDButton)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param1BusquedaComandosBD_Boton)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.ComandoBD_NombreBDLabel)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param2ComandosBD_Label)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param2ComandosBD_TextBox)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param1ComandosBD_Label)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.Param1ComandosBD_TextBox)
        Me.ParametrosComandosBDGroupBox.Controls.Add(Me.BasesDeDatosParamCombo)
        Me.ParametrosComandosBDGroupBox.Location = New System.Drawing.Point(240, 11)
        Me.ParametrosComandosBDGroupBox.Name = "ParametrosComandosBDGroupBox"
        Me.ParametrosComandosBDGroupBox.Size = New System.Drawing.Size(444, 321)
        Me.ParametrosComandosBDGroupBox.TabIndex = 1
        Me.ParametrosComandosBDGroupBox.TabStop = False
        Me.ParametrosComandosBDGroupBox.Text = "Parámetros"
        '
        'Param3ComandosBD_Label
        '
        Me.Param3ComandosBD_Label.AutoSize = True
        Me.Param3ComandosBD_Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param3ComandosBD_Label.Location = New System.Drawing.Point(15, 201)
        Me.Param3ComandosBD_Label.Name = "Param3ComandosBD_Label"
        Me.Param3ComandosBD_Label.Size = New System.Drawing.Size(102, 16)
        Me.Param3ComandosBD_Label.TabIndex = 95
        Me.Param3ComandosBD_Label.Text = "Nuevo Nombre"
        '
        'Param3ComandosBD_TextBox
        '
        Me.Param3ComandosBD_TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param3ComandosBD_TextBox.Location = New System.Drawing.Point(18, 220)
        Me.Param3ComandosBD_TextBox.Name = "Param3ComandosBD_TextBox"
        Me.Param3ComandosBD_TextBox.Size = New System.Drawing.Size(221, 22)
        Me.Param3ComandosBD_TextBox.TabIndex = 94
        '
        'Param2BusquedaComandosBD_Boton
        '
        Me.Param2BusquedaComandosBD_Boton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param2BusquedaComandosBD_Boton.Location = New System.Drawing.Point(252, 166)
        Me.Param2BusquedaComandosBD_Boton.Name = "Param2BusquedaComandosBD_Boton"
        Me.Param2BusquedaComandosBD_Boton.Size = New System.Drawing.Size(37, 22)
        Me.Param2BusquedaComandosBD_Boton.TabIndex = 93
        Me.Param2BusquedaComandosBD_Boton.Text = "..."
        Me.Param2BusquedaComandosBD_Boton.UseVisualStyleBackColor = True
        '
        'AceptarComandoBDButton
        '
        Me.AceptarComandoBDButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AceptarComandoBDButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AceptarComandoBDButton.Location = New System.Drawing.Point(126, 279)
        Me.AceptarComandoBDButton.Name = "AceptarComandoBDButton"
        Me.AceptarComandoBDButton.Size = New System.Drawing.Size(192, 36)
        Me.AceptarComandoBDButton.TabIndex = 92
        Me.AceptarComandoBDButton.Text = "Aceptar"
        Me.AceptarComandoBDButton.UseVisualStyleBackColor = True
        '
        'Param1BusquedaComandosBD_Boton
        '
        Me.Param1BusquedaComandosBD_Boton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param1BusquedaComandosBD_Boton.Location = New System.Drawing.Point(252, 108)
        Me.Param1BusquedaComandosBD_Boton.Name = "Param1BusquedaComandosBD_Boton"
        Me.Param1BusquedaComandosBD_Boton.Size = New System.Drawing.Size(37, 22)
        Me.Param1BusquedaComandosBD_Boton.TabIndex = 88
        Me.Param1BusquedaComandosBD_Boton.Text = "..."
        Me.Param1BusquedaComandosBD_Boton.UseVisualStyleBackColor = True
        '
        'ComandoBD_NombreBDLabel
        '
        Me.ComandoBD_NombreBDLabel.AutoSize = True
        Me.ComandoBD_NombreBDLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoBD_NombreBDLabel.Location = New System.Drawing.Point(15, 33)
        Me.ComandoBD_NombreBDLabel.Name = "ComandoBD_NombreBDLabel"
        Me.ComandoBD_NombreBDLabel.Size = New System.Drawing.Size(152, 16)
        Me.ComandoBD_NombreBDLabel.TabIndex = 87
        Me.ComandoBD_NombreBDLabel.Text = "Nombre Base de Datos"
        '
        'Param2ComandosBD_Label
        '
        Me.Param2ComandosBD_Label.AutoSize = True
        Me.Param2ComandosBD_Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param2ComandosBD_Label.Location = New System.Drawing.Point(15, 147)
        Me.Param2ComandosBD_Label.Name = "Param2ComandosBD_Label"
        Me.Param2ComandosBD_Label.Size = New System.Drawing.Size(102, 16)
        Me.Param2ComandosBD_Label.TabIndex = 86
        Me.Param2ComandosBD_Label.Text = "Nuevo Nombre"
        '
        'Param2ComandosBD_TextBox
        '
        Me.Param2ComandosBD_TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param2ComandosBD_TextBox.Location = New System.Drawing.Point(18, 166)
        Me.Param2ComandosBD_TextBox.Name = "Param2ComandosBD_TextBox"
        Me.Param2ComandosBD_TextBox.Size = New System.Drawing.Size(221, 22)
        Me.Param2ComandosBD_TextBox.TabIndex = 85
        '
        'Param1ComandosBD_Label
        '
        Me.Param1ComandosBD_Label.AutoSize = True
        Me.Param1ComandosBD_Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param1ComandosBD_Label.Location = New System.Drawing.Point(15, 89)
        Me.Param1ComandosBD_Label.Name = "Param1ComandosBD_Label"
        Me.Param1ComandosBD_Label.Size = New System.Drawing.Size(70, 16)
        Me.Param1ComandosBD_Label.TabIndex = 84
        Me.Param1ComandosBD_Label.Text = "Directorio"
        '
        'Param1ComandosBD_TextBox
        '
        Me.Param1ComandosBD_TextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Param1ComandosBD_TextBox.Location = New System.Drawing.Point(18, 108)
        Me.Param1ComandosBD_TextBox.Name = "Param1ComandosBD_TextBox"
        Me.Param1ComandosBD_TextBox.Size = New System.Drawing.Size(221, 22)
        Me.Param1ComandosBD_TextBox.TabIndex = 83
        '
        'BasesDeDatosParamCombo
        '
        Me.BasesDeDatosParamCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasesDeDatosParamCombo.FormattingEnabled = True
        Me.BasesDeDatosParamCombo.Location = New System.Drawing.Point(18, 52)
        Me.BasesDeDatosParamCombo.Name = "BasesDeDatosParamCombo"
        Me.BasesDeDatosParamCombo.Size = New System.Drawing.Size(221, 24)
        Me.BasesDeDatosParamCombo.TabIndex = 82
        '
        'windows
        '
        Me.windows.Controls.Add(Me.GroupBox3)
        Me.windows.Controls.Add(Me.gp_puertos)
        Me.windows.Controls.Add(Me.GroupBox2)
        Me.windows.Location = New System.Drawing.Point(4, 22)
        Me.windows.Name = "windows"
        Me.windows.Padding = New System.Windows.Forms.Padding(3)
        Me.windows.Size = New System.Drawing.Size(690, 342)
        Me.windows.TabIndex = 4
        Me.windows.Text = "Parámetros Windows"
        Me.windows.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonActivarTLS12)
        Me.GroupBox3.Controls.Add(Me.btn_hosts)
        Me.GroupBox3.Controls.Add(Me.btn_cfg_reg)
        Me.GroupBox3.Controls.Add(Me.btn_usuarios)
        Me.GroupBox3.Location = New System.Drawing.Point(376, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(308, 333)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Otros Parámetros"
        '
        'ButtonActivarTLS12
        '
        Me.ButtonActivarTLS12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonActivarTLS12.Location = New System.Drawing.Point(44, 58)
        Me.ButtonActivarTLS12.Name = "ButtonActivarTLS12"
        Me.ButtonActivarTLS12.Size = New System.Drawing.Size(221, 43)
        Me.ButtonActivarTLS12.TabIndex = 85
        Me.ButtonActivarTLS12.Text = "Activar TLS 1.2 Windows7"
        Me.ButtonActivarTLS12.UseVisualStyleBackColor = True
        '
        'btn_hosts
        '
        Me.btn_hosts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_hosts.Location = New System.Drawing.Point(44, 235)
        Me.btn_hosts.Name = "btn_hosts"
        Me.btn_hosts.Size = New System.Drawing.Size(221, 43)
        Me.btn_hosts.TabIndex = 84
        Me.btn_hosts.Text = "Hosts"
        Me.btn_hosts.UseVisualStyleBackColor = True
        '
        'btn_cfg_reg
        '
        Me.btn_cfg_reg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cfg_reg.Location = New System.Drawing.Point(44, 117)
        Me.btn_cfg_reg.Name = "btn_cfg_reg"
        Me.btn_cfg_reg.Size = New System.Drawing.Size(221, 43)
        Me.btn_cfg_reg.TabIndex = 83
        Me.btn_cfg_reg.Text = "Configuración Regional"
        Me.btn_cfg_reg.UseVisualStyleBackColor = True
        '
        'btn_usuarios
        '
        Me.btn_usuarios.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_usuarios.Location = New System.Drawing.Point(44, 176)
        Me.btn_usuarios.Name = "btn_usuarios"
        Me.btn_usuarios.Size = New System.Drawing.Size(221, 43)
        Me.btn_usuarios.TabIndex = 80
        Me.btn_usuarios.Text = "Usuarios"
        Me.btn_usuarios.UseVisualStyleBackColor = True
        '
        'gp_puertos
        '
        Me.gp_puertos.Controls.Add(Me.btn_comprobarIP)
        Me.gp_puertos.Controls.Add(Me.Label5)
        Me.gp_puertos.Controls.Add(Me.txt_puertoval)
        Me.gp_puertos.Controls.Add(Me.btn_list)
        Me.gp_puertos.Controls.Add(Me.btn_open)
        Me.gp_puertos.Controls.Add(Me.btn_listen)
        Me.gp_puertos.Location = New System.Drawing.Point(197, 3)
        Me.gp_puertos.Name = "gp_puertos"
        Me.gp_puertos.Size = New System.Drawing.Size(173, 333)
        Me.gp_puertos.TabIndex = 83
        Me.gp_puertos.TabStop = False
        Me.gp_puertos.Text = "Puertos Activos"
        '
        'btn_comprobarIP
        '
        Me.btn_comprobarIP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_comprobarIP.Location = New System.Drawing.Point(6, 274)
        Me.btn_comprobarIP.Name = "btn_comprobarIP"
        Me.btn_comprobarIP.Size = New System.Drawing.Size(160, 43)
        Me.btn_comprobarIP.TabIndex = 86
        Me.btn_comprobarIP.Text = "Comprobar IP"
        Me.btn_comprobarIP.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 15)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Puerto a Comprobar"
        '
        'txt_puertoval
        '
        Me.txt_puertoval.Location = New System.Drawing.Point(7, 47)
        Me.txt_puertoval.Name = "txt_puertoval"
        Me.txt_puertoval.Size = New System.Drawing.Size(159, 20)
        Me.txt_puertoval.TabIndex = 84
        '
        'btn_list
        '
        Me.btn_list.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_list.Location = New System.Drawing.Point(7, 223)
        Me.btn_list.Name = "btn_list"
        Me.btn_list.Size = New System.Drawing.Size(160, 43)
        Me.btn_list.TabIndex = 81
        Me.btn_list.Text = "Listado Puertos"
        Me.btn_list.UseVisualStyleBackColor = True
        '
        'btn_open
        '
        Me.btn_open.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open.Location = New System.Drawing.Point(7, 172)
        Me.btn_open.Name = "btn_open"
        Me.btn_open.Size = New System.Drawing.Size(160, 43)
        Me.btn_open.TabIndex = 80
        Me.btn_open.Text = "Puerto Activo"
        Me.btn_open.UseVisualStyleBackColor = True
        '
        'btn_listen
        '
        Me.btn_listen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_listen.Location = New System.Drawing.Point(7, 121)
        Me.btn_listen.Name = "btn_listen"
        Me.btn_listen.Size = New System.Drawing.Size(160, 43)
        Me.btn_listen.TabIndex = 79
        Me.btn_listen.Text = "Abrir Puerto"
        Me.btn_listen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk_opavan_firewall)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txt_puertoWCF)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txt_sqlBrowser)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txt_sqlServer)
        Me.GroupBox2.Controls.Add(Me.btn_config_firewall)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 333)
        Me.GroupBox2.TabIndex = 82
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parámetros Firewall"
        '
        'chk_opavan_firewall
        '
        Me.chk_opavan_firewall.AutoSize = True
        Me.chk_opavan_firewall.Location = New System.Drawing.Point(6, 155)
        Me.chk_opavan_firewall.Name = "chk_opavan_firewall"
        Me.chk_opavan_firewall.Size = New System.Drawing.Size(127, 17)
        Me.chk_opavan_firewall.TabIndex = 88
        Me.chk_opavan_firewall.Text = "Opciones Avanzadas"
        Me.chk_opavan_firewall.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 111)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 15)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "Puerto Servidor Bloqueos"
        '
        'txt_puertoWCF
        '
        Me.txt_puertoWCF.Location = New System.Drawing.Point(9, 129)
        Me.txt_puertoWCF.Name = "txt_puertoWCF"
        Me.txt_puertoWCF.Size = New System.Drawing.Size(160, 20)
        Me.txt_puertoWCF.TabIndex = 86
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 15)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "Puerto SQL Browser"
        '
        'txt_sqlBrowser
        '
        Me.txt_sqlBrowser.Location = New System.Drawing.Point(9, 88)
        Me.txt_sqlBrowser.Name = "txt_sqlBrowser"
        Me.txt_sqlBrowser.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlBrowser.TabIndex = 84
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(123, 15)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "Puerto Servidor SQL"
        '
        'txt_sqlServer
        '
        Me.txt_sqlServer.Location = New System.Drawing.Point(9, 47)
        Me.txt_sqlServer.Name = "txt_sqlServer"
        Me.txt_sqlServer.Size = New System.Drawing.Size(160, 20)
        Me.txt_sqlServer.TabIndex = 82
        '
        'btn_config_firewall
        '
        Me.btn_config_firewall.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_config_firewall.Location = New System.Drawing.Point(6, 223)
        Me.btn_config_firewall.Name = "btn_config_firewall"
        Me.btn_config_firewall.Size = New System.Drawing.Size(160, 43)
        Me.btn_config_firewall.TabIndex = 81
        Me.btn_config_firewall.Text = "Configurar Firewall"
        Me.btn_config_firewall.UseVisualStyleBackColor = True
        '
        'fich
        '
        Me.fich.Controls.Add(Me.GroupBox5)
        Me.fich.Location = New System.Drawing.Point(4, 22)
        Me.fich.Name = "fich"
        Me.fich.Padding = New System.Windows.Forms.Padding(3)
        Me.fich.Size = New System.Drawing.Size(690, 342)
        Me.fich.TabIndex = 6
        Me.fich.Text = "Utilidades Ficheros"
        Me.fich.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btn_copias)
        Me.GroupBox5.Controls.Add(Me.dg_copias)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(678, 333)
        Me.GroupBox5.TabIndex = 83
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Borradores Copias de Seguridad"
        '
        'btn_copias
        '
        Me.btn_copias.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_copias.Location = New System.Drawing.Point(235, 303)
        Me.btn_copias.Name = "btn_copias"
        Me.btn_copias.Size = New System.Drawing.Size(178, 27)
        Me.btn_copias.TabIndex = 81
        Me.btn_copias.Text = "Obtener Listado Copias"
        Me.btn_copias.UseVisualStyleBackColor = True
        '
        'dg_copias
        '
        Me.dg_copias.AllowUserToAddRows = False
        Me.dg_copias.AllowUserToDeleteRows = False
        Me.dg_copias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg_copias.Location = New System.Drawing.Point(6, 19)
        Me.dg_copias.Name = "dg_copias"
        Me.dg_copias.ReadOnly = True
        Me.dg_copias.Size = New System.Drawing.Size(660, 278)
        Me.dg_copias.TabIndex = 82
        '
        'ConectarBDButton
        '
        Me.ConectarBDButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConectarBDButton.Location = New System.Drawing.Point(8, 373)
        Me.ConectarBDButton.Name = "ConectarBDButton"
        Me.ConectarBDButton.Size = New System.Drawing.Size(133, 27)
        Me.ConectarBDButton.TabIndex = 77
        Me.ConectarBDButton.Text = "Conectar"
        Me.ConectarBDButton.UseVisualStyleBackColor = True
        '
        'lbl_proceso
        '
        Appearance3.BackColor = System.Drawing.Color.SteelBlue
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderColor = System.Drawing.Color.Navy
        Appearance3.BorderColor3DBase = System.Drawing.Color.Red
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 12.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lbl_proceso.Appearance = Appearance3
        Me.lbl_proceso.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThickSoft
        Me.lbl_proceso.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.CustomSolid
        Me.lbl_proceso.Location = New System.Drawing.Point(8, 373)
        Me.lbl_proceso.Name = "lbl_proceso"
        Me.lbl_proceso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_proceso.Size = New System.Drawing.Size(694, 25)
        Me.lbl_proceso.TabIndex = 69
        '
        'OFD_fichero
        '
        Me.OFD_fichero.Filter = "Backup SQL|*.bak|Archivo de Base de Datos|*.mdf"
        '
        'SalirButton
        '
        Me.SalirButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalirButton.Location = New System.Drawing.Point(574, 373)
        Me.SalirButton.Name = "SalirButton"
        Me.SalirButton.Size = New System.Drawing.Size(132, 27)
        Me.SalirButton.TabIndex = 71
        Me.SalirButton.Text = "Salir"
        Me.SalirButton.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 155)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox1.TabIndex = 88
        Me.CheckBox1.Text = "Opciones Avanzadas"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 15)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Puerto Servidor Bloqueos"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(9, 129)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 86
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 15)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Puerto SQL Browser"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(9, 88)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 84
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 15)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Puerto Servidor SQL"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(9, 47)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 82
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(9, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 27)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "Configurar Firewall"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TituloUltraLabel
        '
        Appearance4.BackColor = System.Drawing.Color.Red
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderColor = System.Drawing.Color.Navy
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.TituloUltraLabel.Appearance = Appearance4
        Me.TituloUltraLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThickSoft
        Me.TituloUltraLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.CustomSolid
        Me.TituloUltraLabel.Location = New System.Drawing.Point(14, 10)
        Me.TituloUltraLabel.Name = "TituloUltraLabel"
        Me.TituloUltraLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TituloUltraLabel.Size = New System.Drawing.Size(715, 25)
        Me.TituloUltraLabel.TabIndex = 78
        Me.TituloUltraLabel.Text = "Herramientas SQL"
        '
        'PanelPpal
        '
        Me.PanelPpal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPpal.BackColor = System.Drawing.SystemColors.Control
        Me.PanelPpal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelPpal.Controls.Add(Me.SalirButton)
        Me.PanelPpal.Controls.Add(Me.ConectarBDButton)
        Me.PanelPpal.Controls.Add(Me.gp_conex)
        Me.PanelPpal.Controls.Add(Me.OpcionesAvanzadasConexBDCheck)
        Me.PanelPpal.Controls.Add(Me.tab_utils)
        Me.PanelPpal.Controls.Add(Me.lbl_proceso)
        Me.PanelPpal.Location = New System.Drawing.Point(14, 37)
        Me.PanelPpal.Name = "PanelPpal"
        Me.PanelPpal.Size = New System.Drawing.Size(713, 539)
        Me.PanelPpal.TabIndex = 79
        '
        'FormHerramientasSQL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(742, 587)
        Me.Controls.Add(Me.TituloUltraLabel)
        Me.Controls.Add(Me.PanelPpal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormHerramientasSQL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.gp_conex.ResumeLayout(False)
        Me.gp_conex.PerformLayout()
        Me.tab_utils.ResumeLayout(False)
        Me.utils.ResumeLayout(False)
        Me.PanelUtiliaddesBD.ResumeLayout(False)
        Me.gp_opciones.ResumeLayout(False)
        CType(Me.chk_utils, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParametrosComandosBDGroupBox.ResumeLayout(False)
        Me.ParametrosComandosBDGroupBox.PerformLayout()
        Me.windows.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.gp_puertos.ResumeLayout(False)
        Me.gp_puertos.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.fich.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.dg_copias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gp_conex As System.Windows.Forms.GroupBox
    Friend WithEvents ServidorConexBDText As System.Windows.Forms.TextBox
    Friend WithEvents OpcionesAvanzadasPuertoLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpcionesAvanzadasConexBDCheck As System.Windows.Forms.CheckBox
    Friend WithEvents tab_utils As System.Windows.Forms.TabControl
    Friend WithEvents FBD_directorio As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lbl_proceso As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OFD_fichero As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SalirButton As System.Windows.Forms.Button
    Friend WithEvents ConectarBDButton As System.Windows.Forms.Button
    Friend WithEvents windows As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_config_firewall As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_puertoWCF As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_sqlBrowser As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_sqlServer As System.Windows.Forms.TextBox
    Friend WithEvents chk_opavan_firewall As System.Windows.Forms.CheckBox
    Friend WithEvents utils As System.Windows.Forms.TabPage
    Friend WithEvents ParametrosComandosBDGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents gp_opciones As System.Windows.Forms.GroupBox
    Friend WithEvents chk_utils As CapaUtil.TellaNoEditorOption
    Friend WithEvents AceptarComandoBDButton As System.Windows.Forms.Button
    Friend WithEvents Param1BusquedaComandosBD_Boton As System.Windows.Forms.Button
    Friend WithEvents ComandoBD_NombreBDLabel As System.Windows.Forms.Label
    Friend WithEvents Param2ComandosBD_Label As System.Windows.Forms.Label
    Friend WithEvents Param2ComandosBD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Param1ComandosBD_Label As System.Windows.Forms.Label
    Friend WithEvents Param1ComandosBD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BasesDeDatosParamCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Param2BusquedaComandosBD_Boton As System.Windows.Forms.Button
    Friend WithEvents Param3ComandosBD_Label As System.Windows.Forms.Label
    Friend WithEvents Param3ComandosBD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents gp_puertos As System.Windows.Forms.GroupBox
    Friend WithEvents btn_open As System.Windows.Forms.Button
    Friend WithEvents btn_listen As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_puertoval As System.Windows.Forms.TextBox
    Friend WithEvents btn_list As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_usuarios As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_cfg_reg As System.Windows.Forms.Button
    Friend WithEvents fich As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_copias As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dg_copias As System.Windows.Forms.DataGridView
    Friend WithEvents btn_hosts As System.Windows.Forms.Button
    Friend WithEvents btn_comprobarIP As System.Windows.Forms.Button
    Friend WithEvents PanelUtiliaddesBD As System.Windows.Forms.Panel
    Friend WithEvents TituloUltraLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PanelPpal As System.Windows.Forms.Panel
    Friend WithEvents ButtonActivarTLS12 As System.Windows.Forms.Button
    Friend WithEvents PuertoConexionBD As System.Windows.Forms.TextBox
End Class
