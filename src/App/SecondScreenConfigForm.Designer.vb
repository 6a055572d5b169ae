<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecondScreenConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SegundaPantallaPresentacion", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Orden")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoElemento", -1, 3306161)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TiempoMostrado")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Orientacion", -1, 4619518)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoZoom", -1, 4755129)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueList1 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(3306161)
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueList3 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(4619518)
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueList4 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(4755129)
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SegundaPantallaMarquesinaTextos", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Orden")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Texto")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LinesDisplayGroupBox = New System.Windows.Forms.GroupBox()
        Me.DiscountInCommandCheck = New CapaUtil.TellaNoEditorCheck()
        Me.SecondScreenBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSegundaPantalla = New CapaDatos.DsSegundaPantalla()
        Me.SuplementoEnComandaTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FullCommandCheck = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VisorColorLetraLabel = New System.Windows.Forms.Label()
        Me.ViewerTextColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.VisorColorFondoLabel = New System.Windows.Forms.Label()
        Me.ViewerBackColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.InsertVideosButton = New CapaUtil.TellaNoBotonClick()
        Me.InsertImagesButton = New CapaUtil.TellaNoBotonClick()
        Me.PresentacionColorFondoLabel = New System.Windows.Forms.Label()
        Me.PresentationBackColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.PresentationGrid = New CapaUtil.TellaNoGrid()
        Me.PresentationBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.MarqueeGroupBox = New System.Windows.Forms.GroupBox()
        Me.InsertTextButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MarqueePreview = New CapaUtil.Marquesina()
        Me.MarqueeTextsGrid = New CapaUtil.TellaNoGrid()
        Me.MarqueeTextsBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.MarquesinaTamanyoLabel = New System.Windows.Forms.Label()
        Me.MarqueeSpeedTrackBar = New System.Windows.Forms.TrackBar()
        Me.MarquesinaVelocidadLabel = New System.Windows.Forms.Label()
        Me.MarquesinaColorFondoTellaNoEditorColor = New CapaUtil.TellaNoEditorColor()
        Me.MarqueeTextColorEditor = New CapaUtil.TellaNoEditorColor()
        Me.MarqueeTextColorLabel = New System.Windows.Forms.Label()
        Me.MarquesinaColorFondoLabel = New System.Windows.Forms.Label()
        Me.MarqueeSizeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.MarqueeActiveCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.DescripcionLabel = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.DescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ImageFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.StartToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PararToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.LinesDisplayGroupBox.SuspendLayout()
        CType(Me.SecondScreenBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSegundaPantalla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ViewerTextColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewerBackColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.PresentationBackColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresentationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresentationBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.MarqueeGroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.MarqueeTextsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeTextsBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeSpeedTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarquesinaColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeTextColorEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeSizeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(988, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.Panel3)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(975, 582)
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LinesDisplayGroupBox)
        Me.Panel3.Controls.Add(Me.FullCommandCheck)
        Me.Panel3.Location = New System.Drawing.Point(17, 105)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(946, 86)
        Me.Panel3.TabIndex = 20
        '
        'LinesDisplayGroupBox
        '
        Me.LinesDisplayGroupBox.Controls.Add(Me.DiscountInCommandCheck)
        Me.LinesDisplayGroupBox.Controls.Add(Me.SuplementoEnComandaTellaNoEditorCheck)
        Me.LinesDisplayGroupBox.Location = New System.Drawing.Point(419, 7)
        Me.LinesDisplayGroupBox.Name = "GroupBoxCamposMostradosEnLineas"
        Me.LinesDisplayGroupBox.Size = New System.Drawing.Size(432, 71)
        Me.LinesDisplayGroupBox.TabIndex = 6
        Me.LinesDisplayGroupBox.TabStop = False
        Me.LinesDisplayGroupBox.Text = "Mostrar en Líneas"
        '
        'DiscountInCommandCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DiscountInCommandCheck.Appearance = Appearance1
        Me.DiscountInCommandCheck.BackColor = System.Drawing.Color.Transparent
        Me.DiscountInCommandCheck.BitAsociado = 0
        Me.DiscountInCommandCheck.BloquearEdicion = False
        Me.DiscountInCommandCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SecondScreenBinding, "DtoEnComanda", True))
        Me.DiscountInCommandCheck.Location = New System.Drawing.Point(50, 31)
        Me.DiscountInCommandCheck.Name = "DtoEnComandaTellaNoEditorCheck"
        Me.DiscountInCommandCheck.Size = New System.Drawing.Size(120, 20)
        Me.DiscountInCommandCheck.TabIndex = 3
        Me.DiscountInCommandCheck.Text = "Descuento"
        '
        'SecondScreenBinding
        '
        Me.SecondScreenBinding.DataMember = "SegundaPantallaCabecera"
        Me.SecondScreenBinding.DataSource = Me.DsSegundaPantalla
        '
        'DsSegundaPantalla
        '
        Me.DsSegundaPantalla.DataSetName = "DsSegundaPantalla"
        Me.DsSegundaPantalla.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SuplementoEnComandaTellaNoEditorCheck
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.SuplementoEnComandaTellaNoEditorCheck.Appearance = Appearance2
        Me.SuplementoEnComandaTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.SuplementoEnComandaTellaNoEditorCheck.BitAsociado = 0
        Me.SuplementoEnComandaTellaNoEditorCheck.BloquearEdicion = False
        Me.SuplementoEnComandaTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SecondScreenBinding, "SuplementoEnComanda", True))
        Me.SuplementoEnComandaTellaNoEditorCheck.Location = New System.Drawing.Point(263, 31)
        Me.SuplementoEnComandaTellaNoEditorCheck.Name = "SuplementoEnComandaTellaNoEditorCheck"
        Me.SuplementoEnComandaTellaNoEditorCheck.Size = New System.Drawing.Size(120, 20)
        Me.SuplementoEnComandaTellaNoEditorCheck.TabIndex = 5
        Me.SuplementoEnComandaTellaNoEditorCheck.Text = "Suplemento"
        '
        'FullCommandCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.FullCommandCheck.Appearance = Appearance3
        Me.FullCommandCheck.BackColor = System.Drawing.Color.Transparent
        Me.FullCommandCheck.BitAsociado = 0
        Me.FullCommandCheck.BloquearEdicion = False
        Me.FullCommandCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SecondScreenBinding, "MostrarComandaCompleta", True))
        Me.FullCommandCheck.Location = New System.Drawing.Point(94, 32)
        Me.FullCommandCheck.Name = "MostrarComandaCompletaTellaNoEditorCheck"
        Me.FullCommandCheck.Size = New System.Drawing.Size(218, 20)
        Me.FullCommandCheck.TabIndex = 1
        Me.FullCommandCheck.Text = "Mostrar Comanda Completa"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.VisorColorLetraLabel)
        Me.GroupBox2.Controls.Add(Me.ViewerTextColorEditor)
        Me.GroupBox2.Controls.Add(Me.VisorColorFondoLabel)
        Me.GroupBox2.Controls.Add(Me.ViewerBackColorEditor)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(953, 74)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visor"
        '
        'VisorColorLetraLabel
        '
        Me.VisorColorLetraLabel.AutoSize = True
        Me.VisorColorLetraLabel.Location = New System.Drawing.Point(498, 34)
        Me.VisorColorLetraLabel.Name = "VisorColorLetraLabel"
        Me.VisorColorLetraLabel.Size = New System.Drawing.Size(70, 15)
        Me.VisorColorLetraLabel.TabIndex = 17
        Me.VisorColorLetraLabel.Text = "Color Letra"
        '
        'ViewerTextColorEditor
        '
        Me.ViewerTextColorEditor.AllowTransparent = False
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.ViewerTextColorEditor.Appearance = Appearance4
        Me.ViewerTextColorEditor.Color = System.Drawing.Color.Lime
        Me.ViewerTextColorEditor.DataBindings.Add(New System.Windows.Forms.Binding("ColorWin32", Me.SecondScreenBinding, "VisorColorLetra", True))
        Me.ViewerTextColorEditor.Location = New System.Drawing.Point(619, 30)
        Me.ViewerTextColorEditor.Name = "VisorColorLetraTellaNoEditorColor"
        Me.ViewerTextColorEditor.Size = New System.Drawing.Size(144, 22)
        Me.ViewerTextColorEditor.TabIndex = 18
        Me.ViewerTextColorEditor.Text = "Lime"
        '
        'VisorColorFondoLabel
        '
        Me.VisorColorFondoLabel.AutoSize = True
        Me.VisorColorFondoLabel.Location = New System.Drawing.Point(190, 34)
        Me.VisorColorFondoLabel.Name = "VisorColorFondoLabel"
        Me.VisorColorFondoLabel.Size = New System.Drawing.Size(74, 15)
        Me.VisorColorFondoLabel.TabIndex = 16
        Me.VisorColorFondoLabel.Text = "Color Fondo"
        '
        'ViewerBackColorEditor
        '
        Me.ViewerBackColorEditor.AllowTransparent = False
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.ViewerBackColorEditor.Appearance = Appearance5
        Me.ViewerBackColorEditor.Color = System.Drawing.Color.Black
        Me.ViewerBackColorEditor.DataBindings.Add(New System.Windows.Forms.Binding("ColorWin32", Me.SecondScreenBinding, "VisorColorFondo", True))
        Me.ViewerBackColorEditor.Location = New System.Drawing.Point(313, 30)
        Me.ViewerBackColorEditor.Name = "VisorColorFondoTellaNoEditorColor"
        Me.ViewerBackColorEditor.Size = New System.Drawing.Size(144, 22)
        Me.ViewerBackColorEditor.TabIndex = 17
        Me.ViewerBackColorEditor.Text = "Black"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.InsertVideosButton)
        Me.UltraTabPageControl2.Controls.Add(Me.InsertImagesButton)
        Me.UltraTabPageControl2.Controls.Add(Me.PresentacionColorFondoLabel)
        Me.UltraTabPageControl2.Controls.Add(Me.PresentationBackColorEditor)
        Me.UltraTabPageControl2.Controls.Add(Me.PresentationGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(975, 582)
        '
        'InsertVideosButton
        '
        Me.InsertVideosButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertVideosButton.CausesValidation = False
        Me.InsertVideosButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertVideosButton.Location = New System.Drawing.Point(510, 527)
        Me.InsertVideosButton.Name = "InsertarVideosTellaNoBoton"
        Me.InsertVideosButton.Size = New System.Drawing.Size(164, 29)
        Me.InsertVideosButton.TabIndex = 22
        Me.InsertVideosButton.TabStop = False
        Me.InsertVideosButton.Text = "Insertar Videos"
        Me.InsertVideosButton.UseVisualStyleBackColor = True
        '
        'InsertImagesButton
        '
        Me.InsertImagesButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertImagesButton.CausesValidation = False
        Me.InsertImagesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertImagesButton.Location = New System.Drawing.Point(300, 527)
        Me.InsertImagesButton.Name = "InsertarImagenesTellaNoBoton"
        Me.InsertImagesButton.Size = New System.Drawing.Size(167, 29)
        Me.InsertImagesButton.TabIndex = 21
        Me.InsertImagesButton.TabStop = False
        Me.InsertImagesButton.Text = "Insertar Imágenes"
        Me.InsertImagesButton.UseVisualStyleBackColor = True
        '
        'PresentacionColorFondoLabel
        '
        Me.PresentacionColorFondoLabel.AutoSize = True
        Me.PresentacionColorFondoLabel.Location = New System.Drawing.Point(23, 13)
        Me.PresentacionColorFondoLabel.Name = "PresentacionColorFondoLabel"
        Me.PresentacionColorFondoLabel.Size = New System.Drawing.Size(74, 15)
        Me.PresentacionColorFondoLabel.TabIndex = 15
        Me.PresentacionColorFondoLabel.Text = "Color Fondo"
        '
        'PresentationBackColorEditor
        '
        Me.PresentationBackColorEditor.AllowTransparent = False
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Me.PresentationBackColorEditor.Appearance = Appearance6
        Me.PresentationBackColorEditor.Color = System.Drawing.Color.Black
        Me.PresentationBackColorEditor.DataBindings.Add(New System.Windows.Forms.Binding("ColorWin32", Me.SecondScreenBinding, "PresentacionColorFondo", True))
        Me.PresentationBackColorEditor.Location = New System.Drawing.Point(158, 10)
        Me.PresentationBackColorEditor.Name = "PresentacionColorFondoTellaNoEditorColor"
        Me.PresentationBackColorEditor.Size = New System.Drawing.Size(144, 22)
        Me.PresentationBackColorEditor.TabIndex = 16
        Me.PresentationBackColorEditor.Text = "Black"
        '
        'PresentationGrid
        '
        Me.PresentationGrid.ArribaAbajo = False
        Me.PresentationGrid.AsignarLayoutEdicion = False
        Me.PresentationGrid.AsignarLayoutLectura = True
        Me.PresentationGrid.BloquearEdicion = False
        Me.PresentationGrid.DataSource = Me.PresentationBinding
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 110
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.Width = 124
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.Width = 142
        UltraGridColumn4.Header.Caption = "Tipo"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 84
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 537
        UltraGridColumn6.Header.Caption = "Tiempo (s)"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 94
        UltraGridColumn7.Header.Caption = "Girar"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 100
        UltraGridColumn8.Header.Caption = "Zoom"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 105
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.PresentationGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PresentationGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.BackColor2 = System.Drawing.Color.SlateGray
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.Black
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PresentationGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.PresentationGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PresentationGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Appearance9.ForeColor = System.Drawing.Color.Black
        Me.PresentationGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Me.PresentationGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Me.PresentationGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance11.BackColor = System.Drawing.Color.SlateGray
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Me.PresentationGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance11
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Imagen"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Video"
        ValueList1.ValueListItems.Add(ValueListItem1)
        ValueList1.ValueListItems.Add(ValueListItem2)
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "0º"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "90º"
        ValueListItem5.DataValue = CType(2, Short)
        ValueListItem5.DisplayText = "180º"
        ValueListItem6.DataValue = CType(3, Short)
        ValueListItem6.DisplayText = "270º"
        ValueList3.ValueListItems.Add(ValueListItem3)
        ValueList3.ValueListItems.Add(ValueListItem4)
        ValueList3.ValueListItems.Add(ValueListItem5)
        ValueList3.ValueListItems.Add(ValueListItem6)
        ValueListItem7.DataValue = CType(4, Byte)
        ValueListItem7.DisplayText = "Zoom"
        ValueListItem8.DataValue = CType(3, Byte)
        ValueListItem8.DisplayText = "Centrado"
        ValueListItem9.DataValue = CType(1, Byte)
        ValueListItem9.DisplayText = "Expandir"
        ValueList4.ValueListItems.Add(ValueListItem7)
        ValueList4.ValueListItems.Add(ValueListItem8)
        ValueList4.ValueListItems.Add(ValueListItem9)
        Me.PresentationGrid.DisplayLayout.ValueLists.AddRange(New Infragistics.Win.ValueList() {ValueList1, ValueList3, ValueList4})
        Me.PresentationGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentationGrid.Location = New System.Drawing.Point(17, 38)
        Me.PresentationGrid.Name = "SegundaPantallaPresentacionTellaNoGrid"
        Me.PresentationGrid.Size = New System.Drawing.Size(941, 483)
        Me.PresentationGrid.TabIndex = 20
        '
        'PresentationBinding
        '
        Me.PresentationBinding.DataMember = "SegundaPantallaPresentacion"
        Me.PresentationBinding.DataSource = Me.DsSegundaPantalla
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.MarqueeGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.MarqueeActiveCheck)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(975, 582)
        '
        'MarqueeGroupBox
        '
        Me.MarqueeGroupBox.Controls.Add(Me.InsertTextButton)
        Me.MarqueeGroupBox.Controls.Add(Me.Panel1)
        Me.MarqueeGroupBox.Controls.Add(Me.MarqueeTextsGrid)
        Me.MarqueeGroupBox.Controls.Add(Me.MarquesinaTamanyoLabel)
        Me.MarqueeGroupBox.Controls.Add(Me.MarqueeSpeedTrackBar)
        Me.MarqueeGroupBox.Controls.Add(Me.MarquesinaVelocidadLabel)
        Me.MarqueeGroupBox.Controls.Add(Me.MarquesinaColorFondoTellaNoEditorColor)
        Me.MarqueeGroupBox.Controls.Add(Me.MarqueeTextColorEditor)
        Me.MarqueeGroupBox.Controls.Add(Me.MarqueeTextColorLabel)
        Me.MarqueeGroupBox.Controls.Add(Me.MarquesinaColorFondoLabel)
        Me.MarqueeGroupBox.Controls.Add(Me.MarqueeSizeOptions)
        Me.MarqueeGroupBox.Location = New System.Drawing.Point(5, 40)
        Me.MarqueeGroupBox.Name = "GroupBoxMarquesina"
        Me.MarqueeGroupBox.Size = New System.Drawing.Size(965, 537)
        Me.MarqueeGroupBox.TabIndex = 14
        Me.MarqueeGroupBox.TabStop = False
        Me.MarqueeGroupBox.Text = "Marquesina"
        '
        'InsertTextButton
        '
        Me.InsertTextButton.BackColor = System.Drawing.Color.Transparent
        Me.InsertTextButton.CausesValidation = False
        Me.InsertTextButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertTextButton.Location = New System.Drawing.Point(401, 491)
        Me.InsertTextButton.Name = "InsertarTextoTellaNoBoton"
        Me.InsertTextButton.Size = New System.Drawing.Size(167, 30)
        Me.InsertTextButton.TabIndex = 22
        Me.InsertTextButton.TabStop = False
        Me.InsertTextButton.Text = "Insertar Texto"
        Me.InsertTextButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MarqueePreview)
        Me.Panel1.Location = New System.Drawing.Point(11, 131)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(943, 36)
        Me.Panel1.TabIndex = 15
        '
        'MarqueePreview
        '
        Me.MarqueePreview.BackColor = System.Drawing.Color.White
        Me.MarqueePreview.ColorFondoWin32 = 16777215
        Me.MarqueePreview.ColorLetraWin32 = 0
        Me.MarqueePreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MarqueePreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.MarqueePreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarqueePreview.Location = New System.Drawing.Point(0, 0)
        Me.MarqueePreview.MinimumSize = New System.Drawing.Size(100, 10)
        Me.MarqueePreview.Name = "Marquesina1"
        Me.MarqueePreview.Size = New System.Drawing.Size(941, 34)
        Me.MarqueePreview.TabIndex = 14
        Me.MarqueePreview.Text = "Previsualización de velocidad de la marquesina"
        Me.MarqueePreview.Velocidad = 0
        '
        'MarqueeTextsGrid
        '
        Me.MarqueeTextsGrid.ArribaAbajo = False
        Me.MarqueeTextsGrid.AsignarLayoutEdicion = True
        Me.MarqueeTextsGrid.AsignarLayoutLectura = False
        Me.MarqueeTextsGrid.BloquearEdicion = False
        Me.MarqueeTextsGrid.DataSource = Me.MarqueeTextsBinding
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MarqueeTextsGrid.DisplayLayout.Appearance = Appearance12
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn12.Width = 904
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.MarqueeTextsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.MarqueeTextsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MarqueeTextsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.MarqueeTextsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarqueeTextsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MarqueeTextsGrid.DisplayLayout.Override.HeaderAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MarqueeTextsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MarqueeTextsGrid.DisplayLayout.Override.RowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MarqueeTextsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance21
        Me.MarqueeTextsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.MarqueeTextsGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarqueeTextsGrid.Location = New System.Drawing.Point(11, 173)
        Me.MarqueeTextsGrid.Name = "SegundaPantallaMarquesinaTextosTellaNoGrid"
        Me.MarqueeTextsGrid.Size = New System.Drawing.Size(943, 312)
        Me.MarqueeTextsGrid.TabIndex = 13
        '
        'MarqueeTextsBinding
        '
        Me.MarqueeTextsBinding.DataMember = "SegundaPantallaMarquesinaTextos"
        Me.MarqueeTextsBinding.DataSource = Me.DsSegundaPantalla
        '
        'MarquesinaTamanyoLabel
        '
        Me.MarquesinaTamanyoLabel.AutoSize = True
        Me.MarquesinaTamanyoLabel.Location = New System.Drawing.Point(313, 27)
        Me.MarquesinaTamanyoLabel.Name = "MarquesinaTamanyoLabel"
        Me.MarquesinaTamanyoLabel.Size = New System.Drawing.Size(52, 15)
        Me.MarquesinaTamanyoLabel.TabIndex = 4
        Me.MarquesinaTamanyoLabel.Text = "Tamaño"
        '
        'MarqueeSpeedTrackBar
        '
        Me.MarqueeSpeedTrackBar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SecondScreenBinding, "MarquesinaVelocidad", True))
        Me.MarqueeSpeedTrackBar.Location = New System.Drawing.Point(497, 61)
        Me.MarqueeSpeedTrackBar.Maximum = 20
        Me.MarqueeSpeedTrackBar.Name = "MarquesinaVelocidadTrackBar"
        Me.MarqueeSpeedTrackBar.Size = New System.Drawing.Size(345, 45)
        Me.MarqueeSpeedTrackBar.TabIndex = 13
        Me.MarqueeSpeedTrackBar.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'MarquesinaVelocidadLabel
        '
        Me.MarquesinaVelocidadLabel.AutoSize = True
        Me.MarquesinaVelocidadLabel.Location = New System.Drawing.Point(425, 77)
        Me.MarquesinaVelocidadLabel.Name = "MarquesinaVelocidadLabel"
        Me.MarquesinaVelocidadLabel.Size = New System.Drawing.Size(62, 15)
        Me.MarquesinaVelocidadLabel.TabIndex = 10
        Me.MarquesinaVelocidadLabel.Text = "Velocidad"
        '
        'MarquesinaColorFondoTellaNoEditorColor
        '
        Me.MarquesinaColorFondoTellaNoEditorColor.AllowTransparent = False
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Me.MarquesinaColorFondoTellaNoEditorColor.Appearance = Appearance22
        Me.MarquesinaColorFondoTellaNoEditorColor.Color = System.Drawing.Color.Black
        Me.MarquesinaColorFondoTellaNoEditorColor.DataBindings.Add(New System.Windows.Forms.Binding("ColorWin32", Me.SecondScreenBinding, "MarquesinaColorFondo", True))
        Me.MarquesinaColorFondoTellaNoEditorColor.Location = New System.Drawing.Point(233, 65)
        Me.MarquesinaColorFondoTellaNoEditorColor.Name = "MarquesinaColorFondoTellaNoEditorColor"
        Me.MarquesinaColorFondoTellaNoEditorColor.Size = New System.Drawing.Size(144, 22)
        Me.MarquesinaColorFondoTellaNoEditorColor.TabIndex = 12
        Me.MarquesinaColorFondoTellaNoEditorColor.Text = "Black"
        '
        'MarqueeTextColorEditor
        '
        Me.MarqueeTextColorEditor.AllowTransparent = False
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorDisabled = System.Drawing.Color.White
        Me.MarqueeTextColorEditor.Appearance = Appearance23
        Me.MarqueeTextColorEditor.Color = System.Drawing.Color.White
        Me.MarqueeTextColorEditor.DataBindings.Add(New System.Windows.Forms.Binding("ColorWin32", Me.SecondScreenBinding, "MarquesinaColorLetra", True))
        Me.MarqueeTextColorEditor.Location = New System.Drawing.Point(233, 99)
        Me.MarqueeTextColorEditor.Name = "MarquesinaColorLetraTellaNoEditorColor"
        Me.MarqueeTextColorEditor.Size = New System.Drawing.Size(144, 22)
        Me.MarqueeTextColorEditor.TabIndex = 9
        Me.MarqueeTextColorEditor.Text = "White"
        '
        'MarqueeTextColorLabel
        '
        Me.MarqueeTextColorLabel.AutoSize = True
        Me.MarqueeTextColorLabel.Location = New System.Drawing.Point(123, 102)
        Me.MarqueeTextColorLabel.Name = "MarquesinaColorLetraLabel"
        Me.MarqueeTextColorLabel.Size = New System.Drawing.Size(70, 15)
        Me.MarqueeTextColorLabel.TabIndex = 8
        Me.MarqueeTextColorLabel.Text = "Color Letra"
        '
        'MarquesinaColorFondoLabel
        '
        Me.MarquesinaColorFondoLabel.AutoSize = True
        Me.MarquesinaColorFondoLabel.Location = New System.Drawing.Point(123, 68)
        Me.MarquesinaColorFondoLabel.Name = "MarquesinaColorFondoLabel"
        Me.MarquesinaColorFondoLabel.Size = New System.Drawing.Size(74, 15)
        Me.MarquesinaColorFondoLabel.TabIndex = 6
        Me.MarquesinaColorFondoLabel.Text = "Color Fondo"
        '
        'MarqueeSizeOptions
        '
        Me.MarqueeSizeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MarqueeSizeOptions.CheckedIndex = 0
        Me.MarqueeSizeOptions.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SecondScreenBinding, "MarquesinaTamanyo", True))
        Me.MarqueeSizeOptions.DisplayMember = ""
        Me.MarqueeSizeOptions.ItemAppearance = Appearance24
        ValueListItem10.DataValue = CType(0, Short)
        ValueListItem10.DisplayText = "Pequeño"
        ValueListItem11.DataValue = CType(1, Short)
        ValueListItem11.DisplayText = "Mediano"
        ValueListItem12.DataValue = CType(2, Short)
        ValueListItem12.DisplayText = "Grande"
        Me.MarqueeSizeOptions.Items.Add(ValueListItem10)
        Me.MarqueeSizeOptions.Items.Add(ValueListItem11)
        Me.MarqueeSizeOptions.Items.Add(ValueListItem12)
        Me.MarqueeSizeOptions.ItemSpacingHorizontal = 10
        Me.MarqueeSizeOptions.Location = New System.Drawing.Point(403, 27)
        Me.MarqueeSizeOptions.Name = "MarquesinaTamanyoUltraOptionSet"
        Me.MarqueeSizeOptions.Size = New System.Drawing.Size(248, 21)
        Me.MarqueeSizeOptions.TabIndex = 5
        Me.MarqueeSizeOptions.Text = "Pequeño"
        Me.MarqueeSizeOptions.ValueMember = ""
        '
        'MarqueeActiveCheck
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MarqueeActiveCheck.Appearance = Appearance25
        Me.MarqueeActiveCheck.BackColor = System.Drawing.Color.Transparent
        Me.MarqueeActiveCheck.BitArray = 1
        Me.MarqueeActiveCheck.BitAsociado = 0
        Me.MarqueeActiveCheck.BloquearEdicion = False
        Me.MarqueeActiveCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MarqueeActiveCheck.Checked = True
        Me.MarqueeActiveCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MarqueeActiveCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.SecondScreenBinding, "MarquesinaActiva", True))
        Me.MarqueeActiveCheck.Location = New System.Drawing.Point(418, 14)
        Me.MarqueeActiveCheck.Name = "MarquesinaActivaTellaNoEditorCheck"
        Me.MarqueeActiveCheck.Size = New System.Drawing.Size(139, 20)
        Me.MarqueeActiveCheck.TabIndex = 15
        Me.MarqueeActiveCheck.Text = "Marquesina Activa"
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Location = New System.Drawing.Point(155, 12)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.AutoSize = True
        Me.DescripcionLabel.Location = New System.Drawing.Point(355, 12)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(75, 15)
        Me.DescripcionLabel.TabIndex = 2
        Me.DescripcionLabel.Text = "Descripción"
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(290, 8)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 412
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'DescriptionEditor
        '
        Me.DescriptionEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SecondScreenBinding, "Descripcion", True))
        Me.DescriptionEditor.Location = New System.Drawing.Point(439, 8)
        Me.DescriptionEditor.MaxLength = 40
        Me.DescriptionEditor.Name = "DescripcionTellaNoEditorTexto"
        Me.DescriptionEditor.Size = New System.Drawing.Size(383, 22)
        Me.DescriptionEditor.TabIndex = 3
        '
        'TabControl
        '
        Appearance26.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance26
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance27.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance27.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance27.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.Appearance = Appearance27
        Me.TabControl.BackColor = System.Drawing.Color.White
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.TabControl.ClientAreaAppearance = Appearance28
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.TabControl.Location = New System.Drawing.Point(5, 88)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(979, 608)
        Me.TabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Visor y Comanda"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Presentación"
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Marquesina"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(975, 582)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CodeEditor)
        Me.Panel2.Controls.Add(Me.CodigoLabel)
        Me.Panel2.Controls.Add(Me.CodigoBuscar)
        Me.Panel2.Controls.Add(Me.DescriptionEditor)
        Me.Panel2.Controls.Add(Me.DescripcionLabel)
        Me.Panel2.Location = New System.Drawing.Point(5, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(978, 41)
        Me.Panel2.TabIndex = 413
        '
        'ImageFileDialog
        '
        Me.ImageFileDialog.FileName = "OpenFileDialog1"
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripLabel, Me.ToolStripSeparator1, Me.PararToolStripLabel})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(988, 25)
        Me.MainToolStrip.TabIndex = 414
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'StartToolStripLabel
        '
        Me.StartToolStripLabel.AutoSize = False
        Me.StartToolStripLabel.Image = Global.My.Resources.Resources.Image51
        Me.StartToolStripLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StartToolStripLabel.Name = "IniciarToolStripLabel1"
        Me.StartToolStripLabel.Size = New System.Drawing.Size(100, 22)
        Me.StartToolStripLabel.Text = "Iniciar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'PararToolStripLabel
        '
        Me.PararToolStripLabel.AutoSize = False
        Me.PararToolStripLabel.Image = Global.My.Resources.Resources.Image08
        Me.PararToolStripLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PararToolStripLabel.Name = "PararToolStripLabel"
        Me.PararToolStripLabel.Size = New System.Drawing.Size(100, 22)
        Me.PararToolStripLabel.Text = "Parar"
        '
        'CodeEditor
        '
        Me.CodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SecondScreenBinding, "Codigo", True))
        Me.CodeEditor.Location = New System.Drawing.Point(207, 8)
        Me.CodeEditor.Name = "CodigoTellaNoEditorCodigo"
        Me.CodeEditor.Size = New System.Drawing.Size(73, 22)
        Me.CodeEditor.TabIndex = 413
        Me.CodeEditor.Value = Nothing
        '
        'SecondScreenConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 704)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(1000, 750)
        Me.Name = "FormSegundaPantallaConfig"
        Me.Text = "CONFIGURACIÓN SEGUNDA PANTALLA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.LinesDisplayGroupBox.ResumeLayout(False)
        CType(Me.SecondScreenBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSegundaPantalla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ViewerTextColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewerBackColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.PresentationBackColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresentationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresentationBinding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.MarqueeGroupBox.ResumeLayout(False)
        Me.MarqueeGroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.MarqueeTextsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeTextsBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeSpeedTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarquesinaColorFondoTellaNoEditorColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeTextColorEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeSizeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SecondScreenBinding As BindingSource
    Friend WithEvents DsSegundaPantalla As CapaDatos.DsSegundaPantalla
    Friend WithEvents DescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MarqueeSizeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents MarqueeTextColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents MarqueeGroupBox As GroupBox
    Friend WithEvents MarqueeSpeedTrackBar As TrackBar
    Friend WithEvents MarquesinaColorFondoTellaNoEditorColor As CapaUtil.TellaNoEditorColor
    Friend WithEvents MarqueeActiveCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ViewerBackColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents PresentationBackColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents ViewerTextColorEditor As CapaUtil.TellaNoEditorColor
    Friend WithEvents PresentationBinding As BindingSource
    Friend WithEvents MarqueeTextsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents MarqueeTextsBinding As BindingSource
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MarqueePreview As CapaUtil.Marquesina
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PresentationGrid As CapaUtil.TellaNoGrid
    Friend WithEvents InsertVideosButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InsertImagesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImageFileDialog As OpenFileDialog
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents PararToolStripLabel As ToolStripLabel
    Friend WithEvents StartToolStripLabel As ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents InsertTextButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PresentacionColorFondoLabel As Label
    Friend WithEvents VisorColorLetraLabel As Label
    Friend WithEvents VisorColorFondoLabel As Label
    Friend WithEvents MarquesinaTamanyoLabel As Label
    Friend WithEvents MarquesinaVelocidadLabel As Label
    Friend WithEvents MarqueeTextColorLabel As Label
    Friend WithEvents MarquesinaColorFondoLabel As Label
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents DescripcionLabel As Label
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LinesDisplayGroupBox As GroupBox
    Friend WithEvents DiscountInCommandCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SuplementoEnComandaTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents FullCommandCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
End Class
