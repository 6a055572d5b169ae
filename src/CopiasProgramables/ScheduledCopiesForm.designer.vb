<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScheduledCopiesForm
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScheduledCopiesForm))
        Me.SaveTemplateButton = New System.Windows.Forms.Button()
        Me.AdvancedOptionsCheckBox = New System.Windows.Forms.CheckBox()
        Me.ConnectionStringGroup = New System.Windows.Forms.GroupBox()
        Me.SqlInstanceLabel = New System.Windows.Forms.Label()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.SqlServerLabel = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.InstanceTextBox = New System.Windows.Forms.TextBox()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.HideButton = New System.Windows.Forms.Button()
        Me.WeekDaysList = New System.Windows.Forms.CheckedListBox()
        Me.ParametersGroup = New System.Windows.Forms.GroupBox()
        Me.RunAtStartupCheckBox = New System.Windows.Forms.CheckBox()
        Me.CloseAndExitButton = New System.Windows.Forms.Button()
        Me.OptionsTabControl = New System.Windows.Forms.TabControl()
        Me.CopyOptionsTab = New System.Windows.Forms.TabPage()
        Me.CopyDirectoryLabel = New System.Windows.Forms.Label()
        Me.FtpGroup = New System.Windows.Forms.GroupBox()
        Me.FtpDirectoryLabel = New System.Windows.Forms.Label()
        Me.TestFtpButton = New System.Windows.Forms.Button()
        Me.FtpUserLabel = New System.Windows.Forms.Label()
        Me.FtpDirectoryTextBox = New System.Windows.Forms.TextBox()
        Me.FtpServerLabel = New System.Windows.Forms.Label()
        Me.FtpPasswordLabel = New System.Windows.Forms.Label()
        Me.FtpServerTextBox = New System.Windows.Forms.TextBox()
        Me.FtpPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.FtpUserTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseDirectoryButton = New System.Windows.Forms.Button()
        Me.CopyDirectoryTextBox = New System.Windows.Forms.TextBox()
        Me.SendToFtpCheckBox = New System.Windows.Forms.CheckBox()
        Me.CopiesManagementTab = New System.Windows.Forms.TabPage()
        Me.LoadCopyButton = New System.Windows.Forms.Button()
        Me.DeleteCopyButton = New System.Windows.Forms.Button()
        Me.BrowseCopiesButton = New System.Windows.Forms.Button()
        Me.UnzipButton = New System.Windows.Forms.Button()
        Me.CopiesList = New System.Windows.Forms.CheckedListBox()
        Me.CopiesDirectoryLabel = New System.Windows.Forms.Label()
        Me.CopiesDirectoryTextBox = New System.Windows.Forms.TextBox()
        Me.RunCopyButton = New System.Windows.Forms.Button()
        Me.DaysGroup = New System.Windows.Forms.GroupBox()
        Me.HoursGroup = New System.Windows.Forms.GroupBox()
        Me.RemoveHourButton = New System.Windows.Forms.Button()
        Me.HoursFormatLabel = New System.Windows.Forms.Label()
        Me.HourMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.AddHourButton = New System.Windows.Forms.Button()
        Me.SundayHoursList = New System.Windows.Forms.ListBox()
        Me.SaturdayHoursList = New System.Windows.Forms.ListBox()
        Me.FridayHoursList = New System.Windows.Forms.ListBox()
        Me.ThursdayHoursList = New System.Windows.Forms.ListBox()
        Me.WednesdayHoursList = New System.Windows.Forms.ListBox()
        Me.TuesdayHoursList = New System.Windows.Forms.ListBox()
        Me.MondayHoursList = New System.Windows.Forms.ListBox()
        Me.DatabasesGroup = New System.Windows.Forms.GroupBox()
        Me.DatabasesList = New System.Windows.Forms.CheckedListBox()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.ProcessLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ConnectionStringGroup.SuspendLayout()
        Me.ParametersGroup.SuspendLayout()
        Me.OptionsTabControl.SuspendLayout()
        Me.CopyOptionsTab.SuspendLayout()
        Me.FtpGroup.SuspendLayout()
        Me.CopiesManagementTab.SuspendLayout()
        Me.DaysGroup.SuspendLayout()
        Me.HoursGroup.SuspendLayout()
        Me.DatabasesGroup.SuspendLayout()
        Me.TrayContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveTemplateButton
        '
        Me.SaveTemplateButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveTemplateButton.Location = New System.Drawing.Point(847, 343)
        Me.SaveTemplateButton.Name = "btn_GrabarPlantilla"
        Me.SaveTemplateButton.Size = New System.Drawing.Size(133, 27)
        Me.SaveTemplateButton.TabIndex = 82
        Me.SaveTemplateButton.Text = "Grabar"
        Me.SaveTemplateButton.UseVisualStyleBackColor = True
        '
        'AdvancedOptionsCheckBox
        '
        Me.AdvancedOptionsCheckBox.AutoSize = True
        Me.AdvancedOptionsCheckBox.Location = New System.Drawing.Point(11, 391)
        Me.AdvancedOptionsCheckBox.Name = "chk_opcavan"
        Me.AdvancedOptionsCheckBox.Size = New System.Drawing.Size(127, 17)
        Me.AdvancedOptionsCheckBox.TabIndex = 79
        Me.AdvancedOptionsCheckBox.Text = "Opciones Avanzadas"
        Me.AdvancedOptionsCheckBox.UseVisualStyleBackColor = True
        '
        'ConnectionStringGroup
        '
        Me.ConnectionStringGroup.Controls.Add(Me.SqlInstanceLabel)
        Me.ConnectionStringGroup.Controls.Add(Me.UserLabel)
        Me.ConnectionStringGroup.Controls.Add(Me.PasswordLabel)
        Me.ConnectionStringGroup.Controls.Add(Me.SqlServerLabel)
        Me.ConnectionStringGroup.Controls.Add(Me.PasswordTextBox)
        Me.ConnectionStringGroup.Controls.Add(Me.UserTextBox)
        Me.ConnectionStringGroup.Controls.Add(Me.InstanceTextBox)
        Me.ConnectionStringGroup.Controls.Add(Me.ServerTextBox)
        Me.ConnectionStringGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionStringGroup.Location = New System.Drawing.Point(11, 417)
        Me.ConnectionStringGroup.Name = "gp_conex"
        Me.ConnectionStringGroup.Size = New System.Drawing.Size(984, 77)
        Me.ConnectionStringGroup.TabIndex = 78
        Me.ConnectionStringGroup.TabStop = False
        Me.ConnectionStringGroup.Text = "Cadena de Conexión SQL"
        Me.ConnectionStringGroup.Visible = False
        '
        'SqlInstanceLabel
        '
        Me.SqlInstanceLabel.AutoSize = True
        Me.SqlInstanceLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SqlInstanceLabel.Location = New System.Drawing.Point(272, 24)
        Me.SqlInstanceLabel.Name = "Label4"
        Me.SqlInstanceLabel.Size = New System.Drawing.Size(86, 15)
        Me.SqlInstanceLabel.TabIndex = 7
        Me.SqlInstanceLabel.Text = "Instancia SQL"
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel.Location = New System.Drawing.Point(512, 24)
        Me.UserLabel.Name = "Label3"
        Me.UserLabel.Size = New System.Drawing.Size(51, 15)
        Me.UserLabel.TabIndex = 6
        Me.UserLabel.Text = "Usuario"
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(719, 24)
        Me.PasswordLabel.Name = "Label2"
        Me.PasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.PasswordLabel.TabIndex = 5
        Me.PasswordLabel.Text = "Password"
        '
        'SqlServerLabel
        '
        Me.SqlServerLabel.AutoSize = True
        Me.SqlServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SqlServerLabel.Location = New System.Drawing.Point(10, 24)
        Me.SqlServerLabel.Name = "Label1"
        Me.SqlServerLabel.Size = New System.Drawing.Size(82, 15)
        Me.SqlServerLabel.TabIndex = 4
        Me.SqlServerLabel.Text = "Servidor SQL"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Location = New System.Drawing.Point(722, 42)
        Me.PasswordTextBox.Name = "txt_password"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(192, 21)
        Me.PasswordTextBox.TabIndex = 3
        Me.PasswordTextBox.Text = "***"
        '
        'UserTextBox
        '
        Me.UserTextBox.Location = New System.Drawing.Point(515, 42)
        Me.UserTextBox.Name = "txt_usuario"
        Me.UserTextBox.Size = New System.Drawing.Size(199, 21)
        Me.UserTextBox.TabIndex = 2
        Me.UserTextBox.Text = "***"
        '
        'InstanceTextBox
        '
        Me.InstanceTextBox.Location = New System.Drawing.Point(275, 42)
        Me.InstanceTextBox.Name = "txt_instancia"
        Me.InstanceTextBox.Size = New System.Drawing.Size(230, 21)
        Me.InstanceTextBox.TabIndex = 1
        Me.InstanceTextBox.Text = "ALLATIX"
        '
        'ServerTextBox
        '
        Me.ServerTextBox.Location = New System.Drawing.Point(13, 42)
        Me.ServerTextBox.Name = "txt_servidor"
        Me.ServerTextBox.Size = New System.Drawing.Size(253, 21)
        Me.ServerTextBox.TabIndex = 0
        Me.ServerTextBox.Text = "localhost"
        '
        'HideButton
        '
        Me.HideButton.Location = New System.Drawing.Point(570, 343)
        Me.HideButton.Name = "btn_salir"
        Me.HideButton.Size = New System.Drawing.Size(132, 27)
        Me.HideButton.TabIndex = 81
        Me.HideButton.Text = "Ocultar"
        Me.HideButton.UseVisualStyleBackColor = True
        '
        'WeekDaysList
        '
        Me.WeekDaysList.FormattingEnabled = True
        Me.WeekDaysList.Items.AddRange(New Object() {"Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado", "Domingo"})
        Me.WeekDaysList.Location = New System.Drawing.Point(7, 17)
        Me.WeekDaysList.Name = "chk_dias"
        Me.WeekDaysList.Size = New System.Drawing.Size(123, 244)
        Me.WeekDaysList.TabIndex = 83
        '
        'ParametersGroup
        '
        Me.ParametersGroup.Controls.Add(Me.RunAtStartupCheckBox)
        Me.ParametersGroup.Controls.Add(Me.CloseAndExitButton)
        Me.ParametersGroup.Controls.Add(Me.OptionsTabControl)
        Me.ParametersGroup.Controls.Add(Me.RunCopyButton)
        Me.ParametersGroup.Controls.Add(Me.DaysGroup)
        Me.ParametersGroup.Controls.Add(Me.HoursGroup)
        Me.ParametersGroup.Controls.Add(Me.DatabasesGroup)
        Me.ParametersGroup.Controls.Add(Me.SaveTemplateButton)
        Me.ParametersGroup.Controls.Add(Me.HelpButton)
        Me.ParametersGroup.Controls.Add(Me.HideButton)
        Me.ParametersGroup.Controls.Add(Me.ProcessLabel)
        Me.ParametersGroup.Location = New System.Drawing.Point(9, 9)
        Me.ParametersGroup.Name = "GroupBox1"
        Me.ParametersGroup.Size = New System.Drawing.Size(986, 376)
        Me.ParametersGroup.TabIndex = 84
        Me.ParametersGroup.TabStop = False
        Me.ParametersGroup.Text = "Parámetros de Configuración"
        '
        'RunAtStartupCheckBox
        '
        Me.RunAtStartupCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RunAtStartupCheckBox.Location = New System.Drawing.Point(15, 302)
        Me.RunAtStartupCheckBox.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.RunAtStartupCheckBox.Name = "CheckBoxEjecutarAlInicio"
        Me.RunAtStartupCheckBox.Size = New System.Drawing.Size(220, 26)
        Me.RunAtStartupCheckBox.TabIndex = 117
        Me.RunAtStartupCheckBox.Text = "Ejecutar al iniciar Windows"
        Me.RunAtStartupCheckBox.UseVisualStyleBackColor = True
        '
        'CloseAndExitButton
        '
        Me.CloseAndExitButton.Location = New System.Drawing.Point(413, 343)
        Me.CloseAndExitButton.Name = "ButtonSalir"
        Me.CloseAndExitButton.Size = New System.Drawing.Size(132, 27)
        Me.CloseAndExitButton.TabIndex = 116
        Me.CloseAndExitButton.Text = "Cerrar y Salir"
        Me.CloseAndExitButton.UseVisualStyleBackColor = True
        '
        'OptionsTabControl
        '
        Me.OptionsTabControl.Controls.Add(Me.CopyOptionsTab)
        Me.OptionsTabControl.Controls.Add(Me.CopiesManagementTab)
        Me.OptionsTabControl.Location = New System.Drawing.Point(620, 16)
        Me.OptionsTabControl.Name = "TabControl1"
        Me.OptionsTabControl.SelectedIndex = 0
        Me.OptionsTabControl.Size = New System.Drawing.Size(360, 276)
        Me.OptionsTabControl.TabIndex = 115
        '
        'CopyOptionsTab
        '
        Me.CopyOptionsTab.Controls.Add(Me.CopyDirectoryLabel)
        Me.CopyOptionsTab.Controls.Add(Me.FtpGroup)
        Me.CopyOptionsTab.Controls.Add(Me.BrowseDirectoryButton)
        Me.CopyOptionsTab.Controls.Add(Me.CopyDirectoryTextBox)
        Me.CopyOptionsTab.Controls.Add(Me.SendToFtpCheckBox)
        Me.CopyOptionsTab.Location = New System.Drawing.Point(4, 22)
        Me.CopyOptionsTab.Name = "TabPage1"
        Me.CopyOptionsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CopyOptionsTab.Size = New System.Drawing.Size(352, 250)
        Me.CopyOptionsTab.TabIndex = 0
        Me.CopyOptionsTab.Text = "Opciones Copia"
        Me.CopyOptionsTab.UseVisualStyleBackColor = True
        '
        'CopyDirectoryLabel
        '
        Me.CopyDirectoryLabel.AutoSize = True
        Me.CopyDirectoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyDirectoryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyDirectoryLabel.Location = New System.Drawing.Point(3, 9)
        Me.CopyDirectoryLabel.Name = "Label10"
        Me.CopyDirectoryLabel.Size = New System.Drawing.Size(98, 15)
        Me.CopyDirectoryLabel.TabIndex = 116
        Me.CopyDirectoryLabel.Text = "Directorio Copia"
        '
        'FtpGroup
        '
        Me.FtpGroup.BackColor = System.Drawing.Color.Transparent
        Me.FtpGroup.Controls.Add(Me.FtpDirectoryLabel)
        Me.FtpGroup.Controls.Add(Me.TestFtpButton)
        Me.FtpGroup.Controls.Add(Me.FtpUserLabel)
        Me.FtpGroup.Controls.Add(Me.FtpDirectoryTextBox)
        Me.FtpGroup.Controls.Add(Me.FtpServerLabel)
        Me.FtpGroup.Controls.Add(Me.FtpPasswordLabel)
        Me.FtpGroup.Controls.Add(Me.FtpServerTextBox)
        Me.FtpGroup.Controls.Add(Me.FtpPasswordTextBox)
        Me.FtpGroup.Controls.Add(Me.FtpUserTextBox)
        Me.FtpGroup.Location = New System.Drawing.Point(6, 83)
        Me.FtpGroup.Name = "gp_ftp"
        Me.FtpGroup.Size = New System.Drawing.Size(338, 161)
        Me.FtpGroup.TabIndex = 94
        Me.FtpGroup.TabStop = False
        Me.FtpGroup.Text = "Datos Servidor FTP"
        '
        'FtpDirectoryLabel
        '
        Me.FtpDirectoryLabel.AutoSize = True
        Me.FtpDirectoryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpDirectoryLabel.Location = New System.Drawing.Point(6, 112)
        Me.FtpDirectoryLabel.Name = "Label5"
        Me.FtpDirectoryLabel.Size = New System.Drawing.Size(87, 15)
        Me.FtpDirectoryLabel.TabIndex = 115
        Me.FtpDirectoryLabel.Text = "Directorio FTP"
        '
        'TestFtpButton
        '
        Me.TestFtpButton.Location = New System.Drawing.Point(272, 115)
        Me.TestFtpButton.Name = "btn_probar"
        Me.TestFtpButton.Size = New System.Drawing.Size(60, 35)
        Me.TestFtpButton.TabIndex = 111
        Me.TestFtpButton.Text = "Probar Conexión"
        Me.TestFtpButton.UseVisualStyleBackColor = True
        '
        'FtpUserLabel
        '
        Me.FtpUserLabel.AutoSize = True
        Me.FtpUserLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpUserLabel.Location = New System.Drawing.Point(6, 16)
        Me.FtpUserLabel.Name = "Label6"
        Me.FtpUserLabel.Size = New System.Drawing.Size(51, 15)
        Me.FtpUserLabel.TabIndex = 114
        Me.FtpUserLabel.Text = "Usuario"
        '
        'FtpDirectoryTextBox
        '
        Me.FtpDirectoryTextBox.Location = New System.Drawing.Point(9, 130)
        Me.FtpDirectoryTextBox.Name = "txt_directorioFTP"
        Me.FtpDirectoryTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FtpDirectoryTextBox.TabIndex = 11
        '
        'FtpServerLabel
        '
        Me.FtpServerLabel.AutoSize = True
        Me.FtpServerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpServerLabel.Location = New System.Drawing.Point(6, 63)
        Me.FtpServerLabel.Name = "Label8"
        Me.FtpServerLabel.Size = New System.Drawing.Size(79, 15)
        Me.FtpServerLabel.TabIndex = 112
        Me.FtpServerLabel.Text = "Servidor FTP"
        '
        'FtpPasswordLabel
        '
        Me.FtpPasswordLabel.AutoSize = True
        Me.FtpPasswordLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpPasswordLabel.Location = New System.Drawing.Point(147, 13)
        Me.FtpPasswordLabel.Name = "Label7"
        Me.FtpPasswordLabel.Size = New System.Drawing.Size(65, 15)
        Me.FtpPasswordLabel.TabIndex = 113
        Me.FtpPasswordLabel.Text = "Password"
        '
        'FtpServerTextBox
        '
        Me.FtpServerTextBox.Location = New System.Drawing.Point(9, 81)
        Me.FtpServerTextBox.Name = "txt_servidorFTP"
        Me.FtpServerTextBox.Size = New System.Drawing.Size(250, 20)
        Me.FtpServerTextBox.TabIndex = 10
        '
        'FtpPasswordTextBox
        '
        Me.FtpPasswordTextBox.Location = New System.Drawing.Point(150, 31)
        Me.FtpPasswordTextBox.Name = "txt_passFTP"
        Me.FtpPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.FtpPasswordTextBox.Size = New System.Drawing.Size(124, 20)
        Me.FtpPasswordTextBox.TabIndex = 9
        '
        'FtpUserTextBox
        '
        Me.FtpUserTextBox.Location = New System.Drawing.Point(9, 31)
        Me.FtpUserTextBox.Name = "txt_usuarioFTP"
        Me.FtpUserTextBox.Size = New System.Drawing.Size(135, 20)
        Me.FtpUserTextBox.TabIndex = 8
        '
        'BrowseDirectoryButton
        '
        Me.BrowseDirectoryButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseDirectoryButton.Location = New System.Drawing.Point(301, 27)
        Me.BrowseDirectoryButton.Name = "btn_directorio"
        Me.BrowseDirectoryButton.Size = New System.Drawing.Size(37, 22)
        Me.BrowseDirectoryButton.TabIndex = 93
        Me.BrowseDirectoryButton.Text = "..."
        Me.BrowseDirectoryButton.UseVisualStyleBackColor = True
        '
        'CopyDirectoryTextBox
        '
        Me.CopyDirectoryTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyDirectoryTextBox.Location = New System.Drawing.Point(6, 27)
        Me.CopyDirectoryTextBox.Name = "txt_directorio"
        Me.CopyDirectoryTextBox.Size = New System.Drawing.Size(289, 22)
        Me.CopyDirectoryTextBox.TabIndex = 90
        '
        'SendToFtpCheckBox
        '
        Me.SendToFtpCheckBox.AutoSize = True
        Me.SendToFtpCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.SendToFtpCheckBox.Location = New System.Drawing.Point(6, 60)
        Me.SendToFtpCheckBox.Name = "chk_enviar_ftp"
        Me.SendToFtpCheckBox.Size = New System.Drawing.Size(158, 17)
        Me.SendToFtpCheckBox.TabIndex = 85
        Me.SendToFtpCheckBox.Text = "Enviar Copia a servidor FTP"
        Me.SendToFtpCheckBox.UseVisualStyleBackColor = False
        '
        'CopiesManagementTab
        '
        Me.CopiesManagementTab.Controls.Add(Me.LoadCopyButton)
        Me.CopiesManagementTab.Controls.Add(Me.DeleteCopyButton)
        Me.CopiesManagementTab.Controls.Add(Me.BrowseCopiesButton)
        Me.CopiesManagementTab.Controls.Add(Me.UnzipButton)
        Me.CopiesManagementTab.Controls.Add(Me.CopiesList)
        Me.CopiesManagementTab.Controls.Add(Me.CopiesDirectoryLabel)
        Me.CopiesManagementTab.Controls.Add(Me.CopiesDirectoryTextBox)
        Me.CopiesManagementTab.Location = New System.Drawing.Point(4, 22)
        Me.CopiesManagementTab.Name = "TabPage2"
        Me.CopiesManagementTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CopiesManagementTab.Size = New System.Drawing.Size(352, 250)
        Me.CopiesManagementTab.TabIndex = 1
        Me.CopiesManagementTab.Text = "Gestión Copias"
        Me.CopiesManagementTab.UseVisualStyleBackColor = True
        '
        'LoadCopyButton
        '
        Me.LoadCopyButton.Location = New System.Drawing.Point(266, 64)
        Me.LoadCopyButton.Name = "btn_cargar"
        Me.LoadCopyButton.Size = New System.Drawing.Size(80, 35)
        Me.LoadCopyButton.TabIndex = 122
        Me.LoadCopyButton.Text = "Cargar"
        Me.LoadCopyButton.UseVisualStyleBackColor = True
        '
        'DeleteCopyButton
        '
        Me.DeleteCopyButton.Location = New System.Drawing.Point(266, 204)
        Me.DeleteCopyButton.Name = "btn_eliminar"
        Me.DeleteCopyButton.Size = New System.Drawing.Size(80, 35)
        Me.DeleteCopyButton.TabIndex = 121
        Me.DeleteCopyButton.Text = "Eliminar"
        Me.DeleteCopyButton.UseVisualStyleBackColor = True
        '
        'BrowseCopiesButton
        '
        Me.BrowseCopiesButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseCopiesButton.Location = New System.Drawing.Point(300, 26)
        Me.BrowseCopiesButton.Name = "btn_directorio2"
        Me.BrowseCopiesButton.Size = New System.Drawing.Size(48, 22)
        Me.BrowseCopiesButton.TabIndex = 118
        Me.BrowseCopiesButton.Text = "..."
        Me.BrowseCopiesButton.UseVisualStyleBackColor = True
        '
        'UnzipButton
        '
        Me.UnzipButton.Location = New System.Drawing.Point(266, 163)
        Me.UnzipButton.Name = "btn_descomprimir"
        Me.UnzipButton.Size = New System.Drawing.Size(80, 35)
        Me.UnzipButton.TabIndex = 120
        Me.UnzipButton.Text = "Descomprimir"
        Me.UnzipButton.UseVisualStyleBackColor = True
        '
        'CopiesList
        '
        Me.CopiesList.CheckOnClick = True
        Me.CopiesList.FormattingEnabled = True
        Me.CopiesList.Location = New System.Drawing.Point(3, 58)
        Me.CopiesList.Name = "chk_copias"
        Me.CopiesList.ScrollAlwaysVisible = True
        Me.CopiesList.Size = New System.Drawing.Size(258, 184)
        Me.CopiesList.TabIndex = 95
        '
        'CopiesDirectoryLabel
        '
        Me.CopiesDirectoryLabel.AutoSize = True
        Me.CopiesDirectoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopiesDirectoryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopiesDirectoryLabel.Location = New System.Drawing.Point(2, 7)
        Me.CopiesDirectoryLabel.Name = "Label11"
        Me.CopiesDirectoryLabel.Size = New System.Drawing.Size(98, 15)
        Me.CopiesDirectoryLabel.TabIndex = 119
        Me.CopiesDirectoryLabel.Text = "Directorio Copia"
        '
        'CopiesDirectoryTextBox
        '
        Me.CopiesDirectoryTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopiesDirectoryTextBox.Location = New System.Drawing.Point(5, 26)
        Me.CopiesDirectoryTextBox.Name = "txt_directorio2"
        Me.CopiesDirectoryTextBox.Size = New System.Drawing.Size(287, 22)
        Me.CopiesDirectoryTextBox.TabIndex = 117
        '
        'RunCopyButton
        '
        Me.RunCopyButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RunCopyButton.Location = New System.Drawing.Point(708, 343)
        Me.RunCopyButton.Name = "btn_copiar"
        Me.RunCopyButton.Size = New System.Drawing.Size(133, 27)
        Me.RunCopyButton.TabIndex = 111
        Me.RunCopyButton.Text = "Realizar Copia"
        Me.RunCopyButton.UseVisualStyleBackColor = True
        '
        'DaysGroup
        '
        Me.DaysGroup.Controls.Add(Me.WeekDaysList)
        Me.DaysGroup.Location = New System.Drawing.Point(242, 21)
        Me.DaysGroup.Name = "gp_dias"
        Me.DaysGroup.Size = New System.Drawing.Size(142, 274)
        Me.DaysGroup.TabIndex = 109
        Me.DaysGroup.TabStop = False
        '
        'HoursGroup
        '
        Me.HoursGroup.Controls.Add(Me.RemoveHourButton)
        Me.HoursGroup.Controls.Add(Me.HoursFormatLabel)
        Me.HoursGroup.Controls.Add(Me.HourMaskedTextBox)
        Me.HoursGroup.Controls.Add(Me.AddHourButton)
        Me.HoursGroup.Controls.Add(Me.SundayHoursList)
        Me.HoursGroup.Controls.Add(Me.SaturdayHoursList)
        Me.HoursGroup.Controls.Add(Me.FridayHoursList)
        Me.HoursGroup.Controls.Add(Me.ThursdayHoursList)
        Me.HoursGroup.Controls.Add(Me.WednesdayHoursList)
        Me.HoursGroup.Controls.Add(Me.TuesdayHoursList)
        Me.HoursGroup.Controls.Add(Me.MondayHoursList)
        Me.HoursGroup.Location = New System.Drawing.Point(390, 19)
        Me.HoursGroup.Name = "gp_horas"
        Me.HoursGroup.Size = New System.Drawing.Size(225, 276)
        Me.HoursGroup.TabIndex = 108
        Me.HoursGroup.TabStop = False
        Me.HoursGroup.Text = "Horas programadas"
        '
        'RemoveHourButton
        '
        Me.RemoveHourButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveHourButton.Location = New System.Drawing.Point(9, 89)
        Me.RemoveHourButton.Name = "btn_quitar_hora"
        Me.RemoveHourButton.Size = New System.Drawing.Size(73, 22)
        Me.RemoveHourButton.TabIndex = 114
        Me.RemoveHourButton.Text = "<<<"
        Me.RemoveHourButton.UseVisualStyleBackColor = True
        '
        'HoursFormatLabel
        '
        Me.HoursFormatLabel.AutoSize = True
        Me.HoursFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursFormatLabel.Location = New System.Drawing.Point(20, 39)
        Me.HoursFormatLabel.Name = "Label9"
        Me.HoursFormatLabel.Size = New System.Drawing.Size(54, 15)
        Me.HoursFormatLabel.TabIndex = 113
        Me.HoursFormatLabel.Text = "(hh:mm)"
        '
        'HourMaskedTextBox
        '
        Me.HourMaskedTextBox.Location = New System.Drawing.Point(9, 19)
        Me.HourMaskedTextBox.Mask = "00:00"
        Me.HourMaskedTextBox.Name = "txt_hora"
        Me.HourMaskedTextBox.Size = New System.Drawing.Size(71, 20)
        Me.HourMaskedTextBox.TabIndex = 111
        Me.HourMaskedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HourMaskedTextBox.ValidatingType = GetType(Date)
        '
        'AddHourButton
        '
        Me.AddHourButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddHourButton.Location = New System.Drawing.Point(9, 54)
        Me.AddHourButton.Name = "btn_traspas_hora"
        Me.AddHourButton.Size = New System.Drawing.Size(73, 22)
        Me.AddHourButton.TabIndex = 110
        Me.AddHourButton.Text = ">>>"
        Me.AddHourButton.UseVisualStyleBackColor = True
        '
        'SundayHoursList
        '
        Me.SundayHoursList.FormattingEnabled = True
        Me.SundayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.SundayHoursList.Name = "lt_horas_domingo"
        Me.SundayHoursList.Size = New System.Drawing.Size(120, 251)
        Me.SundayHoursList.TabIndex = 106
        '
        'SaturdayHoursList
        '
        Me.SaturdayHoursList.FormattingEnabled = True
        Me.SaturdayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.SaturdayHoursList.Name = "lt_horas_sabado"
        Me.SaturdayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.SaturdayHoursList.TabIndex = 105
        '
        'FridayHoursList
        '
        Me.FridayHoursList.FormattingEnabled = True
        Me.FridayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.FridayHoursList.Name = "lt_horas_viernes"
        Me.FridayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.FridayHoursList.TabIndex = 104
        '
        'ThursdayHoursList
        '
        Me.ThursdayHoursList.FormattingEnabled = True
        Me.ThursdayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.ThursdayHoursList.Name = "lt_horas_jueves"
        Me.ThursdayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.ThursdayHoursList.TabIndex = 103
        '
        'WednesdayHoursList
        '
        Me.WednesdayHoursList.FormattingEnabled = True
        Me.WednesdayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.WednesdayHoursList.Name = "lt_horas_miercoles"
        Me.WednesdayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.WednesdayHoursList.TabIndex = 102
        '
        'TuesdayHoursList
        '
        Me.TuesdayHoursList.FormattingEnabled = True
        Me.TuesdayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.TuesdayHoursList.Name = "lt_horas_martes"
        Me.TuesdayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.TuesdayHoursList.TabIndex = 101
        '
        'MondayHoursList
        '
        Me.MondayHoursList.FormattingEnabled = True
        Me.MondayHoursList.Location = New System.Drawing.Point(91, 17)
        Me.MondayHoursList.Name = "lt_horas_lunes"
        Me.MondayHoursList.Size = New System.Drawing.Size(120, 238)
        Me.MondayHoursList.TabIndex = 96
        '
        'DatabasesGroup
        '
        Me.DatabasesGroup.Controls.Add(Me.DatabasesList)
        Me.DatabasesGroup.Location = New System.Drawing.Point(7, 21)
        Me.DatabasesGroup.Name = "gp_aplicaciones"
        Me.DatabasesGroup.Size = New System.Drawing.Size(229, 274)
        Me.DatabasesGroup.TabIndex = 107
        Me.DatabasesGroup.TabStop = False
        Me.DatabasesGroup.Text = "Bases de Datos"
        '
        'DatabasesList
        '
        Me.DatabasesList.CheckOnClick = True
        Me.DatabasesList.FormattingEnabled = True
        Me.DatabasesList.Location = New System.Drawing.Point(8, 17)
        Me.DatabasesList.Name = "chk_progamas"
        Me.DatabasesList.Size = New System.Drawing.Size(212, 244)
        Me.DatabasesList.TabIndex = 94
        '
        'HelpButton
        '
        Me.HelpButton.Location = New System.Drawing.Point(15, 343)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.Size = New System.Drawing.Size(138, 27)
        Me.HelpButton.TabIndex = 80
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'ProcessLabel
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.BorderColor3DBase = System.Drawing.Color.Red
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 12.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.ProcessLabel.Appearance = Appearance4
        Me.ProcessLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Etched
        Me.ProcessLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded1
        Me.ProcessLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ProcessLabel.Location = New System.Drawing.Point(15, 335)
        Me.ProcessLabel.Name = "lbl_proceso"
        Me.ProcessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProcessLabel.Size = New System.Drawing.Size(965, 35)
        Me.ProcessLabel.TabIndex = 112
        Me.ProcessLabel.Visible = False
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayContextMenu
        Me.TrayIcon.Icon = CType(resources.GetObject("ico_barra.Icon"), System.Drawing.Icon)
        Me.TrayIcon.Text = "Copias Programadas"
        Me.TrayIcon.Visible = True
        '
        'TrayContextMenu
        '
        Me.TrayContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitMenuItem})
        Me.TrayContextMenu.Name = "CMS"
        Me.TrayContextMenu.Size = New System.Drawing.Size(97, 26)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "Salir"
        Me.ExitMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.ExitMenuItem.Text = "Salir"
        '
        'ScheduleTimer
        '
        '
        'FolderDialog
        '
        '
        'FormCopiasProg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionBarHeight = 40
        Me.CaptionFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1007, 492)
        Me.Controls.Add(Me.ParametersGroup)
        Me.Controls.Add(Me.AdvancedOptionsCheckBox)
        Me.Controls.Add(Me.ConnectionStringGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MetroColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Name = "FormCopiasProg"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COPIAS PROGRAMADAS"
        Me.ConnectionStringGroup.ResumeLayout(False)
        Me.ConnectionStringGroup.PerformLayout()
        Me.ParametersGroup.ResumeLayout(False)
        Me.OptionsTabControl.ResumeLayout(False)
        Me.CopyOptionsTab.ResumeLayout(False)
        Me.CopyOptionsTab.PerformLayout()
        Me.FtpGroup.ResumeLayout(False)
        Me.FtpGroup.PerformLayout()
        Me.CopiesManagementTab.ResumeLayout(False)
        Me.CopiesManagementTab.PerformLayout()
        Me.DaysGroup.ResumeLayout(False)
        Me.HoursGroup.ResumeLayout(False)
        Me.HoursGroup.PerformLayout()
        Me.DatabasesGroup.ResumeLayout(False)
        Me.TrayContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveTemplateButton As System.Windows.Forms.Button
    Friend WithEvents AdvancedOptionsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectionStringGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SqlInstanceLabel As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents SqlServerLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InstanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HideButton As System.Windows.Forms.Button
    Friend WithEvents WeekDaysList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ParametersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseDirectoryButton As System.Windows.Forms.Button
    Friend WithEvents CopyDirectoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatabasesList As System.Windows.Forms.CheckedListBox
    Friend WithEvents FtpGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SendToFtpCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DaysGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HoursGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RemoveHourButton As System.Windows.Forms.Button
    Friend WithEvents HoursFormatLabel As System.Windows.Forms.Label
    Friend WithEvents HourMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AddHourButton As System.Windows.Forms.Button
    Friend WithEvents SundayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents SaturdayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents FridayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents ThursdayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents WednesdayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents TuesdayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents MondayHoursList As System.Windows.Forms.ListBox
    Friend WithEvents DatabasesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FtpDirectoryLabel As System.Windows.Forms.Label
    Friend WithEvents TestFtpButton As System.Windows.Forms.Button
    Friend WithEvents FtpUserLabel As System.Windows.Forms.Label
    Friend WithEvents FtpDirectoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FtpServerLabel As System.Windows.Forms.Label
    Friend WithEvents FtpPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents FtpServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FtpPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FtpUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CopyDirectoryLabel As System.Windows.Forms.Label
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents RunCopyButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents ProcessLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ScheduleTimer As Timer
    Friend WithEvents CopiesDirectoryLabel As Label
    Friend WithEvents CopiesDirectoryTextBox As TextBox
    Friend WithEvents CopiesList As CheckedListBox
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents OptionsTabControl As TabControl
    Friend WithEvents CopyOptionsTab As TabPage
    Friend WithEvents CopiesManagementTab As TabPage
    Friend WithEvents UnzipButton As Button
    Friend WithEvents DeleteCopyButton As Button
    Friend WithEvents BrowseCopiesButton As Button
    Friend WithEvents TrayContextMenu As ContextMenuStrip
    Friend WithEvents ExitMenuItem As ToolStripMenuItem
    Friend WithEvents CloseAndExitButton As Button
    Friend WithEvents RunAtStartupCheckBox As CheckBox
    Friend WithEvents LoadCopyButton As Button
End Class
