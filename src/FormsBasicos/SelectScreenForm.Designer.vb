<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectScreenForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectScreenForm))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New CapaDatos.DsRapportBD()
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BottomToolStrip = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStrip = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStrip = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStrip = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.CodeDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ScreenGroupBox = New System.Windows.Forms.GroupBox()
        Me.EnlargeLabel = New System.Windows.Forms.Label()
        Me.ScreenOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.Screen1Label = New System.Windows.Forms.Label()
        Me.Screen2Label = New System.Windows.Forms.Label()
        Me.Screen3Label = New System.Windows.Forms.Label()
        Me.Screen4Label = New System.Windows.Forms.Label()
        Me.Screen9Label = New System.Windows.Forms.Label()
        Me.Screen10Label = New System.Windows.Forms.Label()
        Me.Screen5Label = New System.Windows.Forms.Label()
        Me.Screen6Label = New System.Windows.Forms.Label()
        Me.Screen7Label = New System.Windows.Forms.Label()
        Me.Screen8Label = New System.Windows.Forms.Label()
        Me.Picture8 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture7 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture4 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture3 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture10 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture9 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture6 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture5 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture2 = New CapaUtil.TellaNoPictureBinding()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Picture1 = New CapaUtil.TellaNoPictureBinding()
        Me.EnlargePanel = New System.Windows.Forms.Panel()
        Me.EnlargedPicture = New CapaUtil.TellaNoPictureBinding()
        Me.NewPanel = New System.Windows.Forms.Panel()
        Me.MoreScreensButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NewScreenOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.Screen100Label = New System.Windows.Forms.Label()
        Me.Screen101Label = New System.Windows.Forms.Label()
        Me.Screen102Label = New System.Windows.Forms.Label()
        Me.Picture102 = New CapaUtil.TellaNoPictureBinding()
        Me.Picture101 = New CapaUtil.TellaNoPictureBinding()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Picture100 = New CapaUtil.TellaNoPictureBinding()
        Me.MoreScreensButtonTwo = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ScreenGroupBox.SuspendLayout()
        CType(Me.ScreenOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EnlargePanel.SuspendLayout()
        CType(Me.EnlargedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NewScreenOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 647)
        Me.PanelPie.Size = New System.Drawing.Size(1015, 57)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.EnlargePanel)
        Me.PanelPpal.Controls.Add(Me.NewPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(1015, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.NewPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EnlargePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ReportBindingSource
        '
        Me.ReportBindingSource.DataMember = "RapportBD"
        Me.ReportBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "DsRapportBD"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectButton
        '
        Me.SelectButton.Appearance = Appearance1
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.OK
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(796, 7)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance1
        Me.SelectButton.Size = New System.Drawing.Size(135, 37)
        Me.SelectButton.TabIndex = 14
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.No
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(81, 7)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(125, 37)
        Me.ExitButton.TabIndex = 11
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStrip.Name = "BottomToolStripPanel"
        Me.BottomToolStrip.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStrip.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStrip.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStrip
        '
        Me.TopToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStrip.Name = "TopToolStripPanel"
        Me.TopToolStrip.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStrip.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStrip.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStrip
        '
        Me.RightToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStrip.Name = "RightToolStripPanel"
        Me.RightToolStrip.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStrip.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStrip.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStrip
        '
        Me.LeftToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStrip.Name = "LeftToolStripPanel"
        Me.LeftToolStrip.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStrip.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStrip.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(150, 150)
        '
        'CodeDescriptionBindingSource
        '
        Me.CodeDescriptionBindingSource.DataSource = GetType(CapaUtil.DsDisenyoCondiciones.CodDescDataTable)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ScreenGroupBox)
        Me.Panel1.Controls.Add(Me.Screen1Label)
        Me.Panel1.Controls.Add(Me.Screen2Label)
        Me.Panel1.Controls.Add(Me.Screen3Label)
        Me.Panel1.Controls.Add(Me.Screen4Label)
        Me.Panel1.Controls.Add(Me.Screen9Label)
        Me.Panel1.Controls.Add(Me.Screen10Label)
        Me.Panel1.Controls.Add(Me.Screen5Label)
        Me.Panel1.Controls.Add(Me.Screen6Label)
        Me.Panel1.Controls.Add(Me.Screen7Label)
        Me.Panel1.Controls.Add(Me.Screen8Label)
        Me.Panel1.Controls.Add(Me.Picture8)
        Me.Panel1.Controls.Add(Me.Picture7)
        Me.Panel1.Controls.Add(Me.Picture4)
        Me.Panel1.Controls.Add(Me.Picture3)
        Me.Panel1.Controls.Add(Me.Picture10)
        Me.Panel1.Controls.Add(Me.Picture9)
        Me.Panel1.Controls.Add(Me.Picture6)
        Me.Panel1.Controls.Add(Me.Picture5)
        Me.Panel1.Controls.Add(Me.Picture2)
        Me.Panel1.Controls.Add(Me.TitleLabel)
        Me.Panel1.Controls.Add(Me.Picture1)
        Me.Panel1.Location = New System.Drawing.Point(12, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 638)
        Me.Panel1.TabIndex = 3
        '
        'ScreenGroupBox
        '
        Me.ScreenGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ScreenGroupBox.Controls.Add(Me.MoreScreensButtonTwo)
        Me.ScreenGroupBox.Controls.Add(Me.EnlargeLabel)
        Me.ScreenGroupBox.Controls.Add(Me.ScreenOptionSet)
        Me.ScreenGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenGroupBox.Location = New System.Drawing.Point(500, 433)
        Me.ScreenGroupBox.Name = "GroupBox16"
        Me.ScreenGroupBox.Size = New System.Drawing.Size(482, 183)
        Me.ScreenGroupBox.TabIndex = 426
        Me.ScreenGroupBox.TabStop = False
        Me.ScreenGroupBox.Text = "Seleccione el número de pantalla"
        '
        'EnlargeLabel
        '
        Me.EnlargeLabel.AutoSize = True
        Me.EnlargeLabel.BackColor = System.Drawing.Color.Transparent
        Me.EnlargeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnlargeLabel.Location = New System.Drawing.Point(16, 153)
        Me.EnlargeLabel.Name = "LabelAmpliar"
        Me.EnlargeLabel.Size = New System.Drawing.Size(218, 15)
        Me.EnlargeLabel.TabIndex = 425
        Me.EnlargeLabel.Text = "( Seleccione la Imagen para Ampliar )"
        '
        'ScreenOptionSet
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.ScreenOptionSet.Appearance = Appearance3
        Me.ScreenOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.ScreenOptionSet.BloquearEdicion = False
        Me.ScreenOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ScreenOptionSet.ItemAppearance = Appearance4
        Me.ScreenOptionSet.ItemSpacingHorizontal = 50
        Me.ScreenOptionSet.ItemSpacingVertical = 5
        Me.ScreenOptionSet.Location = New System.Drawing.Point(114, 32)
        Me.ScreenOptionSet.Name = "OpcionSeleccionada"
        Me.ScreenOptionSet.Size = New System.Drawing.Size(238, 102)
        Me.ScreenOptionSet.TabIndex = 424
        '
        'Screen1Label
        '
        Me.Screen1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen1Label.ForeColor = System.Drawing.Color.Black
        Me.Screen1Label.Location = New System.Drawing.Point(12, 39)
        Me.Screen1Label.Name = "LabelP1"
        Me.Screen1Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen1Label.TabIndex = 423
        Me.Screen1Label.Text = "Pantalla 1"
        Me.Screen1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen2Label
        '
        Me.Screen2Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen2Label.ForeColor = System.Drawing.Color.Black
        Me.Screen2Label.Location = New System.Drawing.Point(256, 39)
        Me.Screen2Label.Name = "LabelP2"
        Me.Screen2Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen2Label.TabIndex = 422
        Me.Screen2Label.Text = "Pantalla 2"
        Me.Screen2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen3Label
        '
        Me.Screen3Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen3Label.ForeColor = System.Drawing.Color.Black
        Me.Screen3Label.Location = New System.Drawing.Point(500, 39)
        Me.Screen3Label.Name = "LabelP3"
        Me.Screen3Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen3Label.TabIndex = 421
        Me.Screen3Label.Text = "Pantalla 3"
        Me.Screen3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen4Label
        '
        Me.Screen4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen4Label.ForeColor = System.Drawing.Color.Black
        Me.Screen4Label.Location = New System.Drawing.Point(744, 39)
        Me.Screen4Label.Name = "LabelP4"
        Me.Screen4Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen4Label.TabIndex = 420
        Me.Screen4Label.Text = "Pantalla 4"
        Me.Screen4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen9Label
        '
        Me.Screen9Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen9Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen9Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen9Label.Location = New System.Drawing.Point(12, 433)
        Me.Screen9Label.Name = "LabelP9"
        Me.Screen9Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen9Label.TabIndex = 419
        Me.Screen9Label.Text = "Pantalla 9"
        Me.Screen9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen10Label
        '
        Me.Screen10Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen10Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen10Label.Location = New System.Drawing.Point(256, 433)
        Me.Screen10Label.Name = "LabelP10"
        Me.Screen10Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen10Label.TabIndex = 418
        Me.Screen10Label.Text = "Pantalla 10"
        Me.Screen10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen5Label
        '
        Me.Screen5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen5Label.Location = New System.Drawing.Point(12, 234)
        Me.Screen5Label.Name = "LabelP5"
        Me.Screen5Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen5Label.TabIndex = 417
        Me.Screen5Label.Text = "Pantalla 5"
        Me.Screen5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen6Label
        '
        Me.Screen6Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen6Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen6Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen6Label.Location = New System.Drawing.Point(256, 234)
        Me.Screen6Label.Name = "LabelP6"
        Me.Screen6Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen6Label.TabIndex = 416
        Me.Screen6Label.Text = "Pantalla 6"
        Me.Screen6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen7Label
        '
        Me.Screen7Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen7Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen7Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen7Label.Location = New System.Drawing.Point(500, 234)
        Me.Screen7Label.Name = "LabelP7"
        Me.Screen7Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen7Label.TabIndex = 415
        Me.Screen7Label.Text = "Pantalla 7"
        Me.Screen7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen8Label
        '
        Me.Screen8Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen8Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen8Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen8Label.Location = New System.Drawing.Point(744, 234)
        Me.Screen8Label.Name = "LabelP8"
        Me.Screen8Label.Size = New System.Drawing.Size(238, 18)
        Me.Screen8Label.TabIndex = 412
        Me.Screen8Label.Text = "Pantalla 8"
        Me.Screen8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture8
        '
        Me.Picture8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture8.Image = CType(resources.GetObject("Imagen8.Image"), System.Drawing.Image)
        Me.Picture8.InitialImage = CType(resources.GetObject("Imagen8.InitialImage"), System.Drawing.Image)
        Me.Picture8.Location = New System.Drawing.Point(744, 254)
        Me.Picture8.Name = "Imagen8"
        Me.Picture8.Size = New System.Drawing.Size(238, 163)
        Me.Picture8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture8.TabIndex = 114
        Me.Picture8.TabStop = False
        '
        'Picture7
        '
        Me.Picture7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture7.Image = CType(resources.GetObject("Imagen7.Image"), System.Drawing.Image)
        Me.Picture7.InitialImage = CType(resources.GetObject("Imagen7.InitialImage"), System.Drawing.Image)
        Me.Picture7.Location = New System.Drawing.Point(500, 254)
        Me.Picture7.Name = "Imagen7"
        Me.Picture7.Size = New System.Drawing.Size(238, 163)
        Me.Picture7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture7.TabIndex = 113
        Me.Picture7.TabStop = False
        '
        'Picture4
        '
        Me.Picture4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture4.Image = CType(resources.GetObject("Imagen4.Image"), System.Drawing.Image)
        Me.Picture4.InitialImage = CType(resources.GetObject("Imagen4.InitialImage"), System.Drawing.Image)
        Me.Picture4.Location = New System.Drawing.Point(744, 59)
        Me.Picture4.Name = "Imagen4"
        Me.Picture4.Size = New System.Drawing.Size(238, 163)
        Me.Picture4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture4.TabIndex = 112
        Me.Picture4.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture3.Image = CType(resources.GetObject("Imagen3.Image"), System.Drawing.Image)
        Me.Picture3.InitialImage = CType(resources.GetObject("Imagen3.InitialImage"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(500, 59)
        Me.Picture3.Name = "Imagen3"
        Me.Picture3.Size = New System.Drawing.Size(238, 163)
        Me.Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture3.TabIndex = 111
        Me.Picture3.TabStop = False
        '
        'Picture10
        '
        Me.Picture10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture10.Image = CType(resources.GetObject("Imagen10.Image"), System.Drawing.Image)
        Me.Picture10.InitialImage = CType(resources.GetObject("Imagen10.InitialImage"), System.Drawing.Image)
        Me.Picture10.Location = New System.Drawing.Point(256, 453)
        Me.Picture10.Name = "Imagen10"
        Me.Picture10.Size = New System.Drawing.Size(238, 163)
        Me.Picture10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture10.TabIndex = 110
        Me.Picture10.TabStop = False
        '
        'Picture9
        '
        Me.Picture9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture9.Image = CType(resources.GetObject("Imagen9.Image"), System.Drawing.Image)
        Me.Picture9.InitialImage = CType(resources.GetObject("Imagen9.InitialImage"), System.Drawing.Image)
        Me.Picture9.Location = New System.Drawing.Point(12, 453)
        Me.Picture9.Name = "Imagen9"
        Me.Picture9.Size = New System.Drawing.Size(238, 163)
        Me.Picture9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture9.TabIndex = 109
        Me.Picture9.TabStop = False
        '
        'Picture6
        '
        Me.Picture6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture6.Image = CType(resources.GetObject("Imagen6.Image"), System.Drawing.Image)
        Me.Picture6.InitialImage = CType(resources.GetObject("Imagen6.InitialImage"), System.Drawing.Image)
        Me.Picture6.Location = New System.Drawing.Point(256, 254)
        Me.Picture6.Name = "Imagen6"
        Me.Picture6.Size = New System.Drawing.Size(238, 163)
        Me.Picture6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture6.TabIndex = 108
        Me.Picture6.TabStop = False
        '
        'Picture5
        '
        Me.Picture5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture5.Image = CType(resources.GetObject("Imagen5.Image"), System.Drawing.Image)
        Me.Picture5.InitialImage = CType(resources.GetObject("Imagen5.InitialImage"), System.Drawing.Image)
        Me.Picture5.Location = New System.Drawing.Point(12, 254)
        Me.Picture5.Name = "Imagen5"
        Me.Picture5.Size = New System.Drawing.Size(238, 163)
        Me.Picture5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture5.TabIndex = 107
        Me.Picture5.TabStop = False
        '
        'Picture2
        '
        Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture2.Image = CType(resources.GetObject("Imagen2.Image"), System.Drawing.Image)
        Me.Picture2.InitialImage = CType(resources.GetObject("Imagen2.InitialImage"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(256, 59)
        Me.Picture2.Name = "Imagen2"
        Me.Picture2.Size = New System.Drawing.Size(238, 163)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture2.TabIndex = 106
        Me.Picture2.TabStop = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 6)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(970, 24)
        Me.TitleLabel.TabIndex = 105
        Me.TitleLabel.Text = "SELECCIONE UNA PANTALLA POR DEFECTO"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture1
        '
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture1.Image = CType(resources.GetObject("Imagen1.Image"), System.Drawing.Image)
        Me.Picture1.InitialImage = CType(resources.GetObject("Imagen1.InitialImage"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(12, 59)
        Me.Picture1.Name = "Imagen1"
        Me.Picture1.Size = New System.Drawing.Size(238, 163)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture1.TabIndex = 96
        Me.Picture1.TabStop = False
        '
        'EnlargePanel
        '
        Me.EnlargePanel.BackColor = System.Drawing.Color.White
        Me.EnlargePanel.Controls.Add(Me.EnlargedPicture)
        Me.EnlargePanel.Location = New System.Drawing.Point(0, 2)
        Me.EnlargePanel.Name = "PanelAmpliar"
        Me.EnlargePanel.Size = New System.Drawing.Size(1015, 642)
        Me.EnlargePanel.TabIndex = 97
        Me.EnlargePanel.Visible = False
        '
        'EnlargedPicture
        '
        Me.EnlargedPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnlargedPicture.Image = CType(resources.GetObject("ImagenAmpliada.Image"), System.Drawing.Image)
        Me.EnlargedPicture.InitialImage = CType(resources.GetObject("ImagenAmpliada.InitialImage"), System.Drawing.Image)
        Me.EnlargedPicture.Location = New System.Drawing.Point(12, 3)
        Me.EnlargedPicture.Name = "ImagenAmpliada"
        Me.EnlargedPicture.Size = New System.Drawing.Size(992, 636)
        Me.EnlargedPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EnlargedPicture.TabIndex = 115
        Me.EnlargedPicture.TabStop = False
        '
        'NewPanel
        '
        Me.NewPanel.BackColor = System.Drawing.Color.White
        Me.NewPanel.Controls.Add(Me.MoreScreensButton)
        Me.NewPanel.Controls.Add(Me.GroupBox1)
        Me.NewPanel.Controls.Add(Me.Screen100Label)
        Me.NewPanel.Controls.Add(Me.Screen101Label)
        Me.NewPanel.Controls.Add(Me.Screen102Label)
        Me.NewPanel.Controls.Add(Me.Picture102)
        Me.NewPanel.Controls.Add(Me.Picture101)
        Me.NewPanel.Controls.Add(Me.Label12)
        Me.NewPanel.Controls.Add(Me.Picture100)
        Me.NewPanel.Location = New System.Drawing.Point(9, 6)
        Me.NewPanel.Name = "PanelNuevo"
        Me.NewPanel.Size = New System.Drawing.Size(992, 638)
        Me.NewPanel.TabIndex = 98
        '
        'MoreScreensButton
        '
        Me.MoreScreensButton.Appearance = Appearance5
        Me.MoreScreensButton.BackColor = System.Drawing.Color.Transparent
        Me.MoreScreensButton.ConHover = True
        Me.MoreScreensButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoreScreensButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoreScreensButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.MoreScreensButton.Image = Nothing
        Me.MoreScreensButton.Location = New System.Drawing.Point(659, 350)
        Me.MoreScreensButton.Name = "MasPantallas"
        Me.MoreScreensButton.PressedAppearance = Appearance5
        Me.MoreScreensButton.Size = New System.Drawing.Size(135, 37)
        Me.MoreScreensButton.TabIndex = 427
        Me.MoreScreensButton.Text = "Otras Pantallas"
        Me.MoreScreensButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoreScreensButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NewScreenOptionSet)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(500, 418)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(482, 183)
        Me.GroupBox1.TabIndex = 426
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione el número de pantalla"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(218, 15)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "( Seleccione la Imagen para Ampliar )"
        '
        'NewScreenOptionSet
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.NewScreenOptionSet.Appearance = Appearance6
        Me.NewScreenOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.NewScreenOptionSet.BloquearEdicion = False
        Me.NewScreenOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.NewScreenOptionSet.ItemAppearance = Appearance7
        Me.NewScreenOptionSet.ItemSpacingHorizontal = 50
        Me.NewScreenOptionSet.ItemSpacingVertical = 5
        Me.NewScreenOptionSet.Location = New System.Drawing.Point(114, 32)
        Me.NewScreenOptionSet.Name = "OpcionSeleccionadaNuevas"
        Me.NewScreenOptionSet.Size = New System.Drawing.Size(238, 102)
        Me.NewScreenOptionSet.TabIndex = 424
        '
        'Screen100Label
        '
        Me.Screen100Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen100Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen100Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen100Label.ForeColor = System.Drawing.Color.Black
        Me.Screen100Label.Location = New System.Drawing.Point(12, 33)
        Me.Screen100Label.Name = "LabelP100"
        Me.Screen100Label.Size = New System.Drawing.Size(434, 18)
        Me.Screen100Label.TabIndex = 423
        Me.Screen100Label.Text = "Pantalla 100"
        Me.Screen100Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen101Label
        '
        Me.Screen101Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen101Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen101Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen101Label.ForeColor = System.Drawing.Color.Black
        Me.Screen101Label.Location = New System.Drawing.Point(507, 33)
        Me.Screen101Label.Name = "LabelP101"
        Me.Screen101Label.Size = New System.Drawing.Size(434, 18)
        Me.Screen101Label.TabIndex = 422
        Me.Screen101Label.Text = "Pantalla 101"
        Me.Screen101Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Screen102Label
        '
        Me.Screen102Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Screen102Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Screen102Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Screen102Label.ForeColor = System.Drawing.Color.Black
        Me.Screen102Label.Location = New System.Drawing.Point(12, 328)
        Me.Screen102Label.Name = "LabelP102"
        Me.Screen102Label.Size = New System.Drawing.Size(434, 18)
        Me.Screen102Label.TabIndex = 421
        Me.Screen102Label.Text = "Pantalla 102"
        Me.Screen102Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture102
        '
        Me.Picture102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture102.Image = CType(resources.GetObject("Imagen102.Image"), System.Drawing.Image)
        Me.Picture102.InitialImage = CType(resources.GetObject("Imagen102.InitialImage"), System.Drawing.Image)
        Me.Picture102.Location = New System.Drawing.Point(12, 350)
        Me.Picture102.Name = "Imagen102"
        Me.Picture102.Size = New System.Drawing.Size(434, 260)
        Me.Picture102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture102.TabIndex = 111
        Me.Picture102.TabStop = False
        '
        'Picture101
        '
        Me.Picture101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture101.Image = CType(resources.GetObject("Imagen101.Image"), System.Drawing.Image)
        Me.Picture101.InitialImage = CType(resources.GetObject("Imagen101.InitialImage"), System.Drawing.Image)
        Me.Picture101.Location = New System.Drawing.Point(507, 53)
        Me.Picture101.Name = "Imagen101"
        Me.Picture101.Size = New System.Drawing.Size(434, 260)
        Me.Picture101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture101.TabIndex = 106
        Me.Picture101.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(970, 24)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "SELECCIONE UNA PANTALLA POR DEFECTO"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Picture100
        '
        Me.Picture100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture100.Image = CType(resources.GetObject("Imagen100.Image"), System.Drawing.Image)
        Me.Picture100.InitialImage = CType(resources.GetObject("Imagen100.InitialImage"), System.Drawing.Image)
        Me.Picture100.Location = New System.Drawing.Point(12, 53)
        Me.Picture100.Name = "Imagen100"
        Me.Picture100.Size = New System.Drawing.Size(434, 260)
        Me.Picture100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture100.TabIndex = 96
        Me.Picture100.TabStop = False
        '
        'MoreScreensButtonTwo
        '
        Me.MoreScreensButtonTwo.Appearance = Appearance8
        Me.MoreScreensButtonTwo.BackColor = System.Drawing.Color.Transparent
        Me.MoreScreensButtonTwo.ConHover = True
        Me.MoreScreensButtonTwo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoreScreensButtonTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoreScreensButtonTwo.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.MoreScreensButtonTwo.Image = Nothing
        Me.MoreScreensButtonTwo.Location = New System.Drawing.Point(338, 140)
        Me.MoreScreensButtonTwo.Name = "MasPantallasDos"
        Me.MoreScreensButtonTwo.PressedAppearance = Appearance8
        Me.MoreScreensButtonTwo.Size = New System.Drawing.Size(135, 37)
        Me.MoreScreensButtonTwo.TabIndex = 428
        Me.MoreScreensButtonTwo.Text = "Otras Pantallas"
        Me.MoreScreensButtonTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoreScreensButtonTwo.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SelectScreenForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormSelecPantallaTPV"
        Me.ShowInTaskbar = False
        Me.Text = "Selección Pantalla Tpv"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ScreenGroupBox.ResumeLayout(False)
        Me.ScreenGroupBox.PerformLayout()
        CType(Me.ScreenOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EnlargePanel.ResumeLayout(False)
        CType(Me.EnlargedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NewPanel.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NewScreenOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SpareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TecReportDataSet As CapaDatos_Comunicaciones.DsRapportTEC
    Friend WithEvents BottomToolStrip As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStrip As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStrip As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStrip As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents ReportDataSet As CapaDatos.DsRapportBD
    Friend WithEvents ReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodeDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Picture1 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Picture10 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture9 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture6 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture5 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture2 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture8 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture7 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture4 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture3 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Screen8Label As System.Windows.Forms.Label
    Friend WithEvents Screen1Label As System.Windows.Forms.Label
    Friend WithEvents Screen2Label As System.Windows.Forms.Label
    Friend WithEvents Screen3Label As System.Windows.Forms.Label
    Friend WithEvents Screen4Label As System.Windows.Forms.Label
    Friend WithEvents Screen9Label As System.Windows.Forms.Label
    Friend WithEvents Screen10Label As System.Windows.Forms.Label
    Friend WithEvents Screen5Label As System.Windows.Forms.Label
    Friend WithEvents Screen6Label As System.Windows.Forms.Label
    Friend WithEvents Screen7Label As System.Windows.Forms.Label
    Friend WithEvents ScreenOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents ScreenGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EnlargePanel As System.Windows.Forms.Panel
    Friend WithEvents EnlargedPicture As CapaUtil.TellaNoPictureBinding
    Friend WithEvents EnlargeLabel As System.Windows.Forms.Label
    Friend WithEvents NewPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NewScreenOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents Screen100Label As System.Windows.Forms.Label
    Friend WithEvents Screen101Label As System.Windows.Forms.Label
    Friend WithEvents Screen102Label As System.Windows.Forms.Label
    Friend WithEvents Picture102 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Picture101 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Picture100 As CapaUtil.TellaNoPictureBinding
    Friend WithEvents MoreScreensButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoreScreensButtonTwo As CapaUtil.TellaNoBotonSinFoco
End Class
