<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordControlForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PassWord = New CapaUtil.TellaNoEditorTexto()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UserLabel5 = New CapaUtil.TellaNoLabelParpadeo()
        Me.UserLabel4 = New CapaUtil.TellaNoLabelParpadeo()
        Me.UserLabel3 = New CapaUtil.TellaNoLabelParpadeo()
        Me.UserLabel2 = New CapaUtil.TellaNoLabelParpadeo()
        Me.UserLabel1 = New CapaUtil.TellaNoLabelParpadeo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GeneralList = New System.Windows.Forms.CheckedListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FilesPanel = New System.Windows.Forms.Panel()
        Me.FilesList = New System.Windows.Forms.CheckedListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TpvConfigPanel = New System.Windows.Forms.Panel()
        Me.TpvConfigList = New System.Windows.Forms.CheckedListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UtilitiesPanel = New System.Windows.Forms.Panel()
        Me.UtilitiesList = New System.Windows.Forms.CheckedListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SpecialOptionsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FilesPanel.SuspendLayout()
        Me.TpvConfigPanel.SuspendLayout()
        Me.UtilitiesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SpecialOptionsButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 457)
        Me.PanelPie.Size = New System.Drawing.Size(572, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(572, 526)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(564, 62)
        Me.Panel1.TabIndex = 22
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PassWord)
        Me.GroupBox2.Controls.Add(Me.BrowseButton)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(339, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(215, 46)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'PassWord
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Me.PassWord.Appearance = Appearance1
        Me.PassWord.AutoSize = False
        Me.PassWord.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PassWord.Location = New System.Drawing.Point(84, 17)
        Me.PassWord.MaxLength = 9999
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(67, 21)
        Me.PassWord.TabIndex = 2
        Me.PassWord.Text = "5555"
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(157, 17)
        Me.BrowseButton.Name = "Numero"
        Me.BrowseButton.Size = New System.Drawing.Size(44, 21)
        Me.BrowseButton.TabIndex = 2
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Text = ". . . "
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "PassWord"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UserLabel5)
        Me.GroupBox1.Controls.Add(Me.UserLabel4)
        Me.GroupBox1.Controls.Add(Me.UserLabel3)
        Me.GroupBox1.Controls.Add(Me.UserLabel2)
        Me.GroupBox1.Controls.Add(Me.UserLabel1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 46)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'UserLabel5
        '
        Me.UserLabel5.Activo = False
        Me.UserLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UserLabel5.BackColor1 = System.Drawing.Color.Lime
        Me.UserLabel5.BackColor2 = System.Drawing.Color.Red
        Me.UserLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserLabel5.ForeColor1 = System.Drawing.Color.Black
        Me.UserLabel5.ForeColor2 = System.Drawing.Color.White
        Me.UserLabel5.Intervalo = 500.0R
        Me.UserLabel5.Location = New System.Drawing.Point(273, 14)
        Me.UserLabel5.Name = "LblUsuario5"
        Me.UserLabel5.Size = New System.Drawing.Size(44, 26)
        Me.UserLabel5.TabIndex = 3
        Me.UserLabel5.Text = "5"
        Me.UserLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserLabel4
        '
        Me.UserLabel4.Activo = False
        Me.UserLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UserLabel4.BackColor1 = System.Drawing.Color.Lime
        Me.UserLabel4.BackColor2 = System.Drawing.Color.Red
        Me.UserLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserLabel4.ForeColor1 = System.Drawing.Color.Black
        Me.UserLabel4.ForeColor2 = System.Drawing.Color.White
        Me.UserLabel4.Intervalo = 500.0R
        Me.UserLabel4.Location = New System.Drawing.Point(223, 14)
        Me.UserLabel4.Name = "LblUsuario4"
        Me.UserLabel4.Size = New System.Drawing.Size(44, 26)
        Me.UserLabel4.TabIndex = 3
        Me.UserLabel4.Text = "4"
        Me.UserLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserLabel3
        '
        Me.UserLabel3.Activo = False
        Me.UserLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UserLabel3.BackColor1 = System.Drawing.Color.Lime
        Me.UserLabel3.BackColor2 = System.Drawing.Color.Red
        Me.UserLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserLabel3.ForeColor1 = System.Drawing.Color.Black
        Me.UserLabel3.ForeColor2 = System.Drawing.Color.White
        Me.UserLabel3.Intervalo = 500.0R
        Me.UserLabel3.Location = New System.Drawing.Point(173, 14)
        Me.UserLabel3.Name = "LblUsuario3"
        Me.UserLabel3.Size = New System.Drawing.Size(44, 26)
        Me.UserLabel3.TabIndex = 3
        Me.UserLabel3.Text = "3"
        Me.UserLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserLabel2
        '
        Me.UserLabel2.Activo = False
        Me.UserLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UserLabel2.BackColor1 = System.Drawing.Color.Lime
        Me.UserLabel2.BackColor2 = System.Drawing.Color.Red
        Me.UserLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserLabel2.ForeColor1 = System.Drawing.Color.Black
        Me.UserLabel2.ForeColor2 = System.Drawing.Color.White
        Me.UserLabel2.Intervalo = 500.0R
        Me.UserLabel2.Location = New System.Drawing.Point(123, 14)
        Me.UserLabel2.Name = "LblUsuario2"
        Me.UserLabel2.Size = New System.Drawing.Size(44, 26)
        Me.UserLabel2.TabIndex = 3
        Me.UserLabel2.Text = "2"
        Me.UserLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserLabel1
        '
        Me.UserLabel1.Activo = False
        Me.UserLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UserLabel1.BackColor1 = System.Drawing.Color.Lime
        Me.UserLabel1.BackColor2 = System.Drawing.Color.Red
        Me.UserLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserLabel1.ForeColor1 = System.Drawing.Color.Black
        Me.UserLabel1.ForeColor2 = System.Drawing.Color.White
        Me.UserLabel1.Intervalo = 500.0R
        Me.UserLabel1.Location = New System.Drawing.Point(73, 14)
        Me.UserLabel1.Name = "LblUsuario1"
        Me.UserLabel1.Size = New System.Drawing.Size(44, 26)
        Me.UserLabel1.TabIndex = 2
        Me.UserLabel1.Text = "1"
        Me.UserLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Usuario"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FlowPanel)
        Me.Panel2.Location = New System.Drawing.Point(7, 74)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(562, 380)
        Me.Panel2.TabIndex = 23
        '
        'FlowPanel
        '
        Me.FlowPanel.Controls.Add(Me.Panel3)
        Me.FlowPanel.Controls.Add(Me.FilesPanel)
        Me.FlowPanel.Controls.Add(Me.TpvConfigPanel)
        Me.FlowPanel.Controls.Add(Me.UtilitiesPanel)
        Me.FlowPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowPanel.Location = New System.Drawing.Point(-1, -1)
        Me.FlowPanel.Name = "FlowLayoutPanel1"
        Me.FlowPanel.Size = New System.Drawing.Size(562, 376)
        Me.FlowPanel.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.GeneralList)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(272, 77)
        Me.Panel3.TabIndex = 8
        '
        'GeneralList
        '
        Me.GeneralList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GeneralList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GeneralList.CheckOnClick = True
        Me.GeneralList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralList.FormattingEnabled = True
        Me.GeneralList.HorizontalScrollbar = True
        Me.GeneralList.Location = New System.Drawing.Point(3, 27)
        Me.GeneralList.Name = "General"
        Me.GeneralList.Size = New System.Drawing.Size(264, 34)
        Me.GeneralList.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "General"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FilesPanel
        '
        Me.FilesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilesPanel.Controls.Add(Me.FilesList)
        Me.FilesPanel.Controls.Add(Me.Label5)
        Me.FilesPanel.Location = New System.Drawing.Point(3, 86)
        Me.FilesPanel.Name = "Panel5"
        Me.FilesPanel.Size = New System.Drawing.Size(272, 169)
        Me.FilesPanel.TabIndex = 1
        '
        'FilesList
        '
        Me.FilesList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilesList.CheckOnClick = True
        Me.FilesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesList.FormattingEnabled = True
        Me.FilesList.HorizontalScrollbar = True
        Me.FilesList.Location = New System.Drawing.Point(3, 27)
        Me.FilesList.Name = "Ficheros"
        Me.FilesList.Size = New System.Drawing.Size(264, 130)
        Me.FilesList.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Maroon
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Ficheros"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TpvConfigPanel
        '
        Me.TpvConfigPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TpvConfigPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TpvConfigPanel.Controls.Add(Me.TpvConfigList)
        Me.TpvConfigPanel.Controls.Add(Me.Label9)
        Me.TpvConfigPanel.Location = New System.Drawing.Point(3, 261)
        Me.TpvConfigPanel.Name = "Panel8"
        Me.TpvConfigPanel.Size = New System.Drawing.Size(272, 100)
        Me.TpvConfigPanel.TabIndex = 5
        '
        'TpvConfigList
        '
        Me.TpvConfigList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TpvConfigList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TpvConfigList.CheckOnClick = True
        Me.TpvConfigList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvConfigList.FormattingEnabled = True
        Me.TpvConfigList.HorizontalScrollbar = True
        Me.TpvConfigList.Location = New System.Drawing.Point(3, 27)
        Me.TpvConfigList.Name = "ConfiguracionTPV"
        Me.TpvConfigList.Size = New System.Drawing.Size(264, 66)
        Me.TpvConfigList.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Maroon
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(3, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Configuración TPV"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UtilitiesPanel
        '
        Me.UtilitiesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UtilitiesPanel.Controls.Add(Me.UtilitiesList)
        Me.UtilitiesPanel.Controls.Add(Me.Label11)
        Me.UtilitiesPanel.Location = New System.Drawing.Point(281, 3)
        Me.UtilitiesPanel.Name = "Panel10"
        Me.UtilitiesPanel.Size = New System.Drawing.Size(272, 358)
        Me.UtilitiesPanel.TabIndex = 7
        '
        'UtilitiesList
        '
        Me.UtilitiesList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UtilitiesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UtilitiesList.CheckOnClick = True
        Me.UtilitiesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilitiesList.FormattingEnabled = True
        Me.UtilitiesList.HorizontalScrollbar = True
        Me.UtilitiesList.Location = New System.Drawing.Point(3, 27)
        Me.UtilitiesList.Name = "Utilidades"
        Me.UtilitiesList.Size = New System.Drawing.Size(264, 322)
        Me.UtilitiesList.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Maroon
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(3, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(264, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Utilidades"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(152, 8)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(112, 48)
        Me.HelpButton.TabIndex = 6
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(13, 8)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(112, 48)
        Me.ExitButton.TabIndex = 5
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SpecialOptionsButton
        '
        Me.SpecialOptionsButton.Appearance = Appearance4
        Me.SpecialOptionsButton.BackColor = System.Drawing.Color.Transparent
        Me.SpecialOptionsButton.ConHover = True
        Me.SpecialOptionsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SpecialOptionsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialOptionsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SpecialOptionsButton.Image = Nothing
        Me.SpecialOptionsButton.Location = New System.Drawing.Point(291, 8)
        Me.SpecialOptionsButton.Name = "OpcEspeciales"
        Me.SpecialOptionsButton.PressedAppearance = Appearance4
        Me.SpecialOptionsButton.Size = New System.Drawing.Size(112, 48)
        Me.SpecialOptionsButton.TabIndex = 4
        Me.SpecialOptionsButton.Text = "PassWord Especial"
        Me.SpecialOptionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SpecialOptionsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance5
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(443, 8)
        Me.SaveButton.Name = "Grabar"
        Me.SaveButton.PressedAppearance = Appearance5
        Me.SaveButton.Size = New System.Drawing.Size(112, 48)
        Me.SaveButton.TabIndex = 3
        Me.SaveButton.Text = "Grabar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'PasswordControlForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 526)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormPassWords_ControlPresencia"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA Y CONTROL DE PASSWORDS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.FlowPanel.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FilesPanel.ResumeLayout(False)
        Me.TpvConfigPanel.ResumeLayout(False)
        Me.UtilitiesPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As Label
    Friend WithEvents PassWord As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FilesPanel As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents FilesList As CheckedListBox
    Friend WithEvents UtilitiesPanel As Panel
    Friend WithEvents UtilitiesList As CheckedListBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TpvConfigPanel As Panel
    Friend WithEvents TpvConfigList As CheckedListBox
    Friend WithEvents Label9 As Label
    Friend WithEvents SpecialOptionsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UserLabel1 As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents UserLabel5 As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents UserLabel4 As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents UserLabel3 As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents UserLabel2 As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FlowPanel As FlowLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GeneralList As CheckedListBox
    Friend WithEvents Label4 As Label
End Class
