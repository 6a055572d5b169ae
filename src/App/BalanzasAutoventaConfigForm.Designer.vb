<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BalanzasAutoventaConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Identificador")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Articulo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label8 = New System.Windows.Forms.Label
        Me.Opcion_Salir = New CapaUtil.TellaNoEditorOption
        Me.BalanzasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BalanzasDataSet = New CapaDatos.DsBalanzasAutoventa
        Me.Label7 = New System.Windows.Forms.Label
        Me.PassWord = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_Perfil = New CapaUtil.TellaNoEditorNumerico
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AnchoImagen = New CapaUtil.TellaNoLabelAsociado
        Me.AltoImagen = New CapaUtil.TellaNoLabelAsociado
        Me.ViewerLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label4 = New System.Windows.Forms.Label
        Me.IdentifierLabel = New CapaUtil.TellaNoLabelAsociado
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDescriptionLabel = New CapaUtil.TellaNoLabelAsociado
        Me.ProfileSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Tipo_PrecioLabel = New System.Windows.Forms.Label
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico
        Me.ProfileCodeCaption = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Diseno_Etiquetas = New CapaUtil.TellaNoLabelAsociado
        Me.Impresora = New CapaUtil.TellaNoEditorNumerico
        Me.LabelDesignSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label6 = New System.Windows.Forms.Label
        Me.PrinterMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.PrinterDescriptionLabel = New CapaUtil.TellaNoLabelAsociado
        Me.PrinterSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.Label5 = New System.Windows.Forms.Label
        Me.EAN_13 = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Digito_Final_Articulos = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Articulo = New CapaUtil.TellaNoEditorNumerico
        Me.ArticleFinalDigitCaption = New System.Windows.Forms.Label
        Me.ArticleInitialDigitCaption = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Digito_Final_Unidades = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Unidades = New CapaUtil.TellaNoEditorNumerico
        Me.UnitsFinalDigitCaption = New System.Windows.Forms.Label
        Me.UnitsInitialDigitCaption = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Cadena_Activacion = New CapaUtil.TellaNoEditorTexto
        Me.Digito_Final_Activacion = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Activacion = New CapaUtil.TellaNoEditorNumerico
        Me.ActivationStringCaption = New System.Windows.Forms.Label
        Me.ActivationFinalDigitCaption = New System.Windows.Forms.Label
        Me.ActivationInitialDigitCaption = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Digito_Final_Importe = New CapaUtil.TellaNoEditorNumerico
        Me.Digito_Inicial_Importe = New CapaUtil.TellaNoEditorNumerico
        Me.AmountFinalDigitCaption = New System.Windows.Forms.Label
        Me.AmountInitialDigitCaption = New System.Windows.Forms.Label
        Me.TerminalLabel = New System.Windows.Forms.Label
        Me.TerminalBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip
        Me.NewLineButton = New System.Windows.Forms.ToolStripButton
        Me.InsertLineButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton
        Me.MoveUpButton = New System.Windows.Forms.ToolStripButton
        Me.MoveDownButton = New System.Windows.Forms.ToolStripButton
        Me.HistoryButton = New System.Windows.Forms.ToolStripButton
        Me.RenumberButton = New System.Windows.Forms.ToolStripButton
        Me.CopyArticlesButton = New System.Windows.Forms.ToolStripButton
        Me.ConfigureScreenButton = New System.Windows.Forms.ToolStripButton
        Me.Descripcion = New CapaUtil.TellaNoLabelAsociado
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelDesignDataSet = New Etiquetas.DsDisenyoEtiqueta
        Me.LabelDesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Opcion_Salir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanzasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BalanzasDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Perfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Impresora, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Cadena_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Final_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Activacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Digito_Final_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digito_Inicial_Importe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Label8)
        Me.UltraTabPageControl1.Controls.Add(Me.Opcion_Salir)
        Me.UltraTabPageControl1.Controls.Add(Me.Label7)
        Me.UltraTabPageControl1.Controls.Add(Me.PassWord)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo_Perfil)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.LinesGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.ProfileDescriptionLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.ProfileSearchButton)
        Me.UltraTabPageControl1.Controls.Add(Me.Tipo_PrecioLabel)
        Me.UltraTabPageControl1.Controls.Add(Me.Tipo_Precio)
        Me.UltraTabPageControl1.Controls.Add(Me.ProfileCodeCaption)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(967, 533)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(741, 429)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(196, 15)
        Me.Label8.TabIndex = 436
        Me.Label8.Text = "Salir de la pantalla de autoventa : "
        '
        'Opcion_Salir
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Opcion_Salir.Appearance = Appearance1
        Me.Opcion_Salir.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Salir.BloquearEdicion = False
        Me.Opcion_Salir.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Salir.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Opcion_Salir", True))
        Me.Opcion_Salir.ItemAppearance = Appearance2
        Me.Opcion_Salir.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Con teclado y la tecla -Esc-"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Con botón en pantalla"
        Me.Opcion_Salir.Items.Add(ValueListItem1)
        Me.Opcion_Salir.Items.Add(ValueListItem2)
        Me.Opcion_Salir.ItemSpacingVertical = 2
        Me.Opcion_Salir.Location = New System.Drawing.Point(744, 456)
        Me.Opcion_Salir.Name = "Opcion_Salir"
        Me.Opcion_Salir.Size = New System.Drawing.Size(206, 45)
        Me.Opcion_Salir.TabIndex = 435
        '
        'BalanzasBindingSource
        '
        Me.BalanzasBindingSource.DataMember = "BalanzasAutoventa"
        Me.BalanzasBindingSource.DataSource = Me.BalanzasDataSet
        '
        'BalanzasDataSet
        '
        Me.BalanzasDataSet.DataSetName = "DsBalanzasAutoventa"
        Me.BalanzasDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(779, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 15)
        Me.Label7.TabIndex = 432
        Me.Label7.Text = "PassWord"
        '
        'PassWord
        '
        Me.PassWord.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "PassWord", True))
        Me.PassWord.Location = New System.Drawing.Point(863, 22)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(61, 22)
        Me.PassWord.TabIndex = 431
        '
        'Codigo_Perfil
        '
        Me.Codigo_Perfil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Codigo_Perfil", True))
        Me.Codigo_Perfil.Location = New System.Drawing.Point(133, 22)
        Me.Codigo_Perfil.Name = "Codigo_Perfil"
        Me.Codigo_Perfil.Size = New System.Drawing.Size(52, 22)
        Me.Codigo_Perfil.TabIndex = 430
        Me.Codigo_Perfil.Value = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.AnchoImagen)
        Me.GroupBox1.Controls.Add(Me.AltoImagen)
        Me.GroupBox1.Controls.Add(Me.ViewerLabel)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.IdentifierLabel)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(744, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 329)
        Me.GroupBox1.TabIndex = 428
        Me.GroupBox1.TabStop = False
        '
        'AnchoImagen
        '
        Me.AnchoImagen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AnchoImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnchoImagen.Cfg01_ControlEnlace = Nothing
        Me.AnchoImagen.cfg02_TablaLectura = Nothing
        Me.AnchoImagen.cfg03_ColumnaLectura = Nothing
        Me.AnchoImagen.cfg04_ColumnaMostrar = Nothing
        Me.AnchoImagen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BalanzasBindingSource, "AnchoImagen", True))
        Me.AnchoImagen.Location = New System.Drawing.Point(53, 125)
        Me.AnchoImagen.Name = "AnchoImagen"
        Me.AnchoImagen.Size = New System.Drawing.Size(100, 21)
        Me.AnchoImagen.TabIndex = 431
        Me.AnchoImagen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AnchoImagen.UseMnemonic = False
        '
        'AltoImagen
        '
        Me.AltoImagen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AltoImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltoImagen.Cfg01_ControlEnlace = Nothing
        Me.AltoImagen.cfg02_TablaLectura = Nothing
        Me.AltoImagen.cfg03_ColumnaLectura = Nothing
        Me.AltoImagen.cfg04_ColumnaMostrar = Nothing
        Me.AltoImagen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BalanzasBindingSource, "AltoImagen", True))
        Me.AltoImagen.Location = New System.Drawing.Point(53, 46)
        Me.AltoImagen.Name = "AltoImagen"
        Me.AltoImagen.Size = New System.Drawing.Size(100, 21)
        Me.AltoImagen.TabIndex = 431
        Me.AltoImagen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AltoImagen.UseMnemonic = False
        '
        'ViewerLabel
        '
        Me.ViewerLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ViewerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ViewerLabel.Cfg01_ControlEnlace = Nothing
        Me.ViewerLabel.cfg02_TablaLectura = Nothing
        Me.ViewerLabel.cfg03_ColumnaLectura = Nothing
        Me.ViewerLabel.cfg04_ColumnaMostrar = Nothing
        Me.ViewerLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewerLabel.Location = New System.Drawing.Point(53, 287)
        Me.ViewerLabel.Name = "lblVisor"
        Me.ViewerLabel.Size = New System.Drawing.Size(100, 21)
        Me.ViewerLabel.TabIndex = 431
        Me.ViewerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewerLabel.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(85, 261)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 430
        Me.Label4.Text = "Visor"
        '
        'IdentifierLabel
        '
        Me.IdentifierLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IdentifierLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdentifierLabel.Cfg01_ControlEnlace = Nothing
        Me.IdentifierLabel.cfg02_TablaLectura = Nothing
        Me.IdentifierLabel.cfg03_ColumnaLectura = Nothing
        Me.IdentifierLabel.cfg04_ColumnaMostrar = Nothing
        Me.IdentifierLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdentifierLabel.Location = New System.Drawing.Point(53, 210)
        Me.IdentifierLabel.Name = "LblIdentificador"
        Me.IdentifierLabel.Size = New System.Drawing.Size(100, 21)
        Me.IdentifierLabel.TabIndex = 429
        Me.IdentifierLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IdentifierLabel.UseMnemonic = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 426
        Me.Label3.Text = "Número Identificador"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 15)
        Me.Label2.TabIndex = 425
        Me.Label2.Text = "Ancho Imagen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(66, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 424
        Me.Label1.Text = "Alto Imagen"
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = True
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LineasBindingSource
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance12
        Me.LinesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.LinesGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinesGrid.Location = New System.Drawing.Point(32, 69)
        Me.LinesGrid.Name = "Grid"
        Me.LinesGrid.Size = New System.Drawing.Size(695, 461)
        Me.LinesGrid.TabIndex = 427
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_BalanzasAutoventa_Lineas_BalanzasAutoventa"
        Me.LineasBindingSource.DataSource = Me.BalanzasBindingSource
        '
        'ProfileDescriptionLabel
        '
        Me.ProfileDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.ProfileDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.ProfileDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.ProfileDescriptionLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileDescriptionLabel.Location = New System.Drawing.Point(232, 22)
        Me.ProfileDescriptionLabel.Name = "Descripcion_Perfil"
        Me.ProfileDescriptionLabel.Size = New System.Drawing.Size(311, 22)
        Me.ProfileDescriptionLabel.TabIndex = 426
        Me.ProfileDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileDescriptionLabel.UseMnemonic = False
        '
        'ProfileSearchButton
        '
        Me.ProfileSearchButton.CausesValidation = False
        Me.ProfileSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ProfileSearchButton.Cfg02_TablaSQL = Nothing
        Me.ProfileSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ProfileSearchButton.Cfg04_WhereSQL = ""
        Me.ProfileSearchButton.Cfg05_OrderBySQL = ""
        Me.ProfileSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ProfileSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileSearchButton.Location = New System.Drawing.Point(191, 22)
        Me.ProfileSearchButton.Name = "PerfilBuscar"
        Me.ProfileSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.ProfileSearchButton.TabIndex = 425
        Me.ProfileSearchButton.TabStop = False
        Me.ProfileSearchButton.Text = "..."
        Me.ProfileSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ProfileSearchButton.UseVisualStyleBackColor = True
        '
        'Tipo_PrecioLabel
        '
        Me.Tipo_PrecioLabel.AutoSize = True
        Me.Tipo_PrecioLabel.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_PrecioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_PrecioLabel.Location = New System.Drawing.Point(576, 26)
        Me.Tipo_PrecioLabel.Name = "Tipo_PrecioLabel"
        Me.Tipo_PrecioLabel.Size = New System.Drawing.Size(91, 15)
        Me.Tipo_PrecioLabel.TabIndex = 423
        Me.Tipo_PrecioLabel.Text = "Tipo Precio 1/5"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(673, 22)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(45, 22)
        Me.Tipo_Precio.TabIndex = 424
        Me.Tipo_Precio.Value = Nothing
        '
        'ProfileCodeCaption
        '
        Me.ProfileCodeCaption.AutoSize = True
        Me.ProfileCodeCaption.BackColor = System.Drawing.Color.Transparent
        Me.ProfileCodeCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeCaption.Location = New System.Drawing.Point(29, 26)
        Me.ProfileCodeCaption.Name = "Codigo_PerfilLabel"
        Me.ProfileCodeCaption.Size = New System.Drawing.Size(79, 15)
        Me.ProfileCodeCaption.TabIndex = 421
        Me.ProfileCodeCaption.Text = "Código Perfil"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Label25)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(967, 533)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(50, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(105, 15)
        Me.Label25.TabIndex = 426
        Me.Label25.Text = "Código de Barras"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Diseno_Etiquetas)
        Me.GroupBox2.Controls.Add(Me.Impresora)
        Me.GroupBox2.Controls.Add(Me.LabelDesignSearchButton)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.PrinterMaintenanceButton)
        Me.GroupBox2.Controls.Add(Me.PrinterDescriptionLabel)
        Me.GroupBox2.Controls.Add(Me.PrinterSearchButton)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.EAN_13)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(44, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(876, 411)
        Me.GroupBox2.TabIndex = 428
        Me.GroupBox2.TabStop = False
        '
        'Diseno_Etiquetas
        '
        Me.Diseno_Etiquetas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Diseno_Etiquetas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Diseno_Etiquetas.Cfg01_ControlEnlace = Nothing
        Me.Diseno_Etiquetas.cfg02_TablaLectura = Nothing
        Me.Diseno_Etiquetas.cfg03_ColumnaLectura = Nothing
        Me.Diseno_Etiquetas.cfg04_ColumnaMostrar = Nothing
        Me.Diseno_Etiquetas.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BalanzasBindingSource, "Diseno_Etiquetas", True))
        Me.Diseno_Etiquetas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diseno_Etiquetas.Location = New System.Drawing.Point(593, 319)
        Me.Diseno_Etiquetas.Name = "Diseno_Etiquetas"
        Me.Diseno_Etiquetas.Size = New System.Drawing.Size(211, 22)
        Me.Diseno_Etiquetas.TabIndex = 435
        Me.Diseno_Etiquetas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Diseno_Etiquetas.UseMnemonic = False
        '
        'Impresora
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.FontData.BoldAsString = "False"
        Me.Impresora.Appearance = Appearance13
        Me.Impresora.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Impresora", True))
        Me.Impresora.Location = New System.Drawing.Point(104, 319)
        Me.Impresora.Name = "Impresora"
        Me.Impresora.Size = New System.Drawing.Size(49, 22)
        Me.Impresora.TabIndex = 434
        Me.Impresora.Value = Nothing
        '
        'LabelDesignSearchButton
        '
        Me.LabelDesignSearchButton.CausesValidation = False
        Me.LabelDesignSearchButton.Cfg01_ControlEnlace = Nothing
        Me.LabelDesignSearchButton.Cfg02_TablaSQL = Nothing
        Me.LabelDesignSearchButton.Cfg03_ColumnasSQL = "*"
        Me.LabelDesignSearchButton.Cfg04_WhereSQL = ""
        Me.LabelDesignSearchButton.Cfg05_OrderBySQL = ""
        Me.LabelDesignSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.LabelDesignSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesignSearchButton.Location = New System.Drawing.Point(810, 319)
        Me.LabelDesignSearchButton.Name = "BuscarEtiquetas"
        Me.LabelDesignSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.LabelDesignSearchButton.TabIndex = 433
        Me.LabelDesignSearchButton.TabStop = False
        Me.LabelDesignSearchButton.Text = "..."
        Me.LabelDesignSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelDesignSearchButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(485, 323)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 15)
        Me.Label6.TabIndex = 432
        Me.Label6.Text = "Diseño Etiquetas"
        '
        'PrinterMaintenanceButton
        '
        Me.PrinterMaintenanceButton.CausesValidation = False
        Me.PrinterMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PrinterMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PrinterMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterMaintenanceButton.Location = New System.Drawing.Point(199, 319)
        Me.PrinterMaintenanceButton.Name = "MtoImpresora"
        Me.PrinterMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.PrinterMaintenanceButton.TabIndex = 431
        Me.PrinterMaintenanceButton.TabStop = False
        Me.PrinterMaintenanceButton.Text = ">>"
        Me.PrinterMaintenanceButton.UseVisualStyleBackColor = True
        '
        'PrinterDescriptionLabel
        '
        Me.PrinterDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrinterDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrinterDescriptionLabel.Cfg01_ControlEnlace = Nothing
        Me.PrinterDescriptionLabel.cfg02_TablaLectura = Nothing
        Me.PrinterDescriptionLabel.cfg03_ColumnaLectura = Nothing
        Me.PrinterDescriptionLabel.cfg04_ColumnaMostrar = Nothing
        Me.PrinterDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterDescriptionLabel.Location = New System.Drawing.Point(240, 319)
        Me.PrinterDescriptionLabel.Name = "DescImpresora"
        Me.PrinterDescriptionLabel.Size = New System.Drawing.Size(200, 22)
        Me.PrinterDescriptionLabel.TabIndex = 430
        Me.PrinterDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrinterDescriptionLabel.UseMnemonic = False
        '
        'PrinterSearchButton
        '
        Me.PrinterSearchButton.CausesValidation = False
        Me.PrinterSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PrinterSearchButton.Cfg02_TablaSQL = Nothing
        Me.PrinterSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PrinterSearchButton.Cfg04_WhereSQL = ""
        Me.PrinterSearchButton.Cfg05_OrderBySQL = ""
        Me.PrinterSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PrinterSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrinterSearchButton.Location = New System.Drawing.Point(159, 319)
        Me.PrinterSearchButton.Name = "BtnImpresora"
        Me.PrinterSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.PrinterSearchButton.TabIndex = 429
        Me.PrinterSearchButton.TabStop = False
        Me.PrinterSearchButton.Text = "..."
        Me.PrinterSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PrinterSearchButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(31, 323)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 15)
        Me.Label5.TabIndex = 428
        Me.Label5.Text = "Impresora"
        '
        'EAN_13
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.EAN_13.Appearance = Appearance14
        Me.EAN_13.BackColor = System.Drawing.Color.Transparent
        Me.EAN_13.BitAsociado = 0
        Me.EAN_13.BloquearEdicion = False
        Me.EAN_13.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.BalanzasBindingSource, "EAN_13", True))
        Me.EAN_13.Location = New System.Drawing.Point(26, 69)
        Me.EAN_13.Name = "EAN_13"
        Me.EAN_13.Size = New System.Drawing.Size(254, 20)
        Me.EAN_13.TabIndex = 427
        Me.EAN_13.Text = "Código de Barras en Formato EAN 13"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Digito_Final_Articulos)
        Me.GroupBox5.Controls.Add(Me.Digito_Inicial_Articulo)
        Me.GroupBox5.Controls.Add(Me.ArticleFinalDigitCaption)
        Me.GroupBox5.Controls.Add(Me.ArticleInitialDigitCaption)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(444, 133)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(197, 123)
        Me.GroupBox5.TabIndex = 424
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "N. Artículo"
        '
        'Digito_Final_Articulos
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Appearance15.FontData.BoldAsString = "False"
        Me.Digito_Final_Articulos.Appearance = Appearance15
        Me.Digito_Final_Articulos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Final_Articulos", True))
        Me.Digito_Final_Articulos.Location = New System.Drawing.Point(121, 70)
        Me.Digito_Final_Articulos.Name = "Digito_Final_Articulos"
        Me.Digito_Final_Articulos.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Articulos.TabIndex = 416
        Me.Digito_Final_Articulos.Value = Nothing
        '
        'Digito_Inicial_Articulo
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorDisabled = System.Drawing.Color.White
        Appearance16.FontData.BoldAsString = "False"
        Me.Digito_Inicial_Articulo.Appearance = Appearance16
        Me.Digito_Inicial_Articulo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Inicial_Articulo", True))
        Me.Digito_Inicial_Articulo.Location = New System.Drawing.Point(121, 41)
        Me.Digito_Inicial_Articulo.Name = "Digito_Inicial_Articulo"
        Me.Digito_Inicial_Articulo.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Articulo.TabIndex = 416
        Me.Digito_Inicial_Articulo.Value = Nothing
        '
        'ArticleFinalDigitCaption
        '
        Me.ArticleFinalDigitCaption.AutoSize = True
        Me.ArticleFinalDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.ArticleFinalDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.ArticleFinalDigitCaption.Location = New System.Drawing.Point(24, 73)
        Me.ArticleFinalDigitCaption.Name = "LblDigito_Final_Articulos"
        Me.ArticleFinalDigitCaption.Size = New System.Drawing.Size(79, 15)
        Me.ArticleFinalDigitCaption.TabIndex = 2
        Me.ArticleFinalDigitCaption.Text = "N.Dígito Final"
        '
        'ArticleInitialDigitCaption
        '
        Me.ArticleInitialDigitCaption.AutoSize = True
        Me.ArticleInitialDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.ArticleInitialDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.ArticleInitialDigitCaption.Location = New System.Drawing.Point(24, 44)
        Me.ArticleInitialDigitCaption.Name = "LblDigito_Inicial_Articulo"
        Me.ArticleInitialDigitCaption.Size = New System.Drawing.Size(86, 15)
        Me.ArticleInitialDigitCaption.TabIndex = 0
        Me.ArticleInitialDigitCaption.Text = "N.Dígito Inicial"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Digito_Final_Unidades)
        Me.GroupBox4.Controls.Add(Me.Digito_Inicial_Unidades)
        Me.GroupBox4.Controls.Add(Me.UnitsFinalDigitCaption)
        Me.GroupBox4.Controls.Add(Me.UnitsInitialDigitCaption)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(234, 133)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(197, 123)
        Me.GroupBox4.TabIndex = 423
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Unidades / Peso"
        '
        'Digito_Final_Unidades
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorDisabled = System.Drawing.Color.White
        Appearance17.FontData.BoldAsString = "False"
        Me.Digito_Final_Unidades.Appearance = Appearance17
        Me.Digito_Final_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Final_Unidades", True))
        Me.Digito_Final_Unidades.Location = New System.Drawing.Point(121, 70)
        Me.Digito_Final_Unidades.Name = "Digito_Final_Unidades"
        Me.Digito_Final_Unidades.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Unidades.TabIndex = 416
        Me.Digito_Final_Unidades.Value = Nothing
        '
        'Digito_Inicial_Unidades
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Appearance18.FontData.BoldAsString = "False"
        Me.Digito_Inicial_Unidades.Appearance = Appearance18
        Me.Digito_Inicial_Unidades.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Inicial_Unidades", True))
        Me.Digito_Inicial_Unidades.Location = New System.Drawing.Point(121, 41)
        Me.Digito_Inicial_Unidades.Name = "Digito_Inicial_Unidades"
        Me.Digito_Inicial_Unidades.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Unidades.TabIndex = 416
        Me.Digito_Inicial_Unidades.Value = Nothing
        '
        'UnitsFinalDigitCaption
        '
        Me.UnitsFinalDigitCaption.AutoSize = True
        Me.UnitsFinalDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.UnitsFinalDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.UnitsFinalDigitCaption.Location = New System.Drawing.Point(24, 73)
        Me.UnitsFinalDigitCaption.Name = "LblDigito_Final_Unidades"
        Me.UnitsFinalDigitCaption.Size = New System.Drawing.Size(79, 15)
        Me.UnitsFinalDigitCaption.TabIndex = 2
        Me.UnitsFinalDigitCaption.Text = "N.Dígito Final"
        '
        'UnitsInitialDigitCaption
        '
        Me.UnitsInitialDigitCaption.AutoSize = True
        Me.UnitsInitialDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.UnitsInitialDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.UnitsInitialDigitCaption.Location = New System.Drawing.Point(24, 44)
        Me.UnitsInitialDigitCaption.Name = "LblDigito_Inicial_Unidades"
        Me.UnitsInitialDigitCaption.Size = New System.Drawing.Size(86, 15)
        Me.UnitsInitialDigitCaption.TabIndex = 0
        Me.UnitsInitialDigitCaption.Text = "N.Dígito Inicial"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Cadena_Activacion)
        Me.GroupBox3.Controls.Add(Me.Digito_Final_Activacion)
        Me.GroupBox3.Controls.Add(Me.Digito_Inicial_Activacion)
        Me.GroupBox3.Controls.Add(Me.ActivationStringCaption)
        Me.GroupBox3.Controls.Add(Me.ActivationFinalDigitCaption)
        Me.GroupBox3.Controls.Add(Me.ActivationInitialDigitCaption)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(26, 133)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(197, 123)
        Me.GroupBox3.TabIndex = 422
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Activación de la Lectura"
        '
        'Cadena_Activacion
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Appearance19.FontData.BoldAsString = "False"
        Me.Cadena_Activacion.Appearance = Appearance19
        Me.Cadena_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Cadena_Activacion", True))
        Me.Cadena_Activacion.Location = New System.Drawing.Point(121, 86)
        Me.Cadena_Activacion.Name = "Cadena_Activacion"
        Me.Cadena_Activacion.Size = New System.Drawing.Size(52, 22)
        Me.Cadena_Activacion.TabIndex = 416
        '
        'Digito_Final_Activacion
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorDisabled = System.Drawing.Color.White
        Appearance20.FontData.BoldAsString = "False"
        Me.Digito_Final_Activacion.Appearance = Appearance20
        Me.Digito_Final_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Final_Activacion", True))
        Me.Digito_Final_Activacion.Location = New System.Drawing.Point(121, 57)
        Me.Digito_Final_Activacion.Name = "Digito_Final_Activacion"
        Me.Digito_Final_Activacion.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Activacion.TabIndex = 416
        Me.Digito_Final_Activacion.Value = Nothing
        '
        'Digito_Inicial_Activacion
        '
        Appearance21.BackColor = System.Drawing.Color.White
        Appearance21.BackColorDisabled = System.Drawing.Color.White
        Appearance21.FontData.BoldAsString = "False"
        Me.Digito_Inicial_Activacion.Appearance = Appearance21
        Me.Digito_Inicial_Activacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Inicial_Activacion", True))
        Me.Digito_Inicial_Activacion.Location = New System.Drawing.Point(121, 28)
        Me.Digito_Inicial_Activacion.Name = "Digito_Inicial_Activacion"
        Me.Digito_Inicial_Activacion.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Activacion.TabIndex = 416
        Me.Digito_Inicial_Activacion.Value = Nothing
        '
        'ActivationStringCaption
        '
        Me.ActivationStringCaption.AutoSize = True
        Me.ActivationStringCaption.BackColor = System.Drawing.Color.Transparent
        Me.ActivationStringCaption.ForeColor = System.Drawing.Color.Black
        Me.ActivationStringCaption.Location = New System.Drawing.Point(24, 88)
        Me.ActivationStringCaption.Name = "LblCadena_Activacion"
        Me.ActivationStringCaption.Size = New System.Drawing.Size(80, 15)
        Me.ActivationStringCaption.TabIndex = 4
        Me.ActivationStringCaption.Text = "Cadena Actv."
        '
        'ActivationFinalDigitCaption
        '
        Me.ActivationFinalDigitCaption.AutoSize = True
        Me.ActivationFinalDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.ActivationFinalDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.ActivationFinalDigitCaption.Location = New System.Drawing.Point(24, 60)
        Me.ActivationFinalDigitCaption.Name = "LblDigito_Final_Activacion"
        Me.ActivationFinalDigitCaption.Size = New System.Drawing.Size(79, 15)
        Me.ActivationFinalDigitCaption.TabIndex = 2
        Me.ActivationFinalDigitCaption.Text = "N.Dígito Final"
        '
        'ActivationInitialDigitCaption
        '
        Me.ActivationInitialDigitCaption.AutoSize = True
        Me.ActivationInitialDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.ActivationInitialDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.ActivationInitialDigitCaption.Location = New System.Drawing.Point(24, 31)
        Me.ActivationInitialDigitCaption.Name = "LblDigito_Inicial_Activacion"
        Me.ActivationInitialDigitCaption.Size = New System.Drawing.Size(86, 15)
        Me.ActivationInitialDigitCaption.TabIndex = 0
        Me.ActivationInitialDigitCaption.Text = "N.Dígito Inicial"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Digito_Final_Importe)
        Me.GroupBox6.Controls.Add(Me.Digito_Inicial_Importe)
        Me.GroupBox6.Controls.Add(Me.AmountFinalDigitCaption)
        Me.GroupBox6.Controls.Add(Me.AmountInitialDigitCaption)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(653, 133)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(197, 123)
        Me.GroupBox6.TabIndex = 425
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Importe Total"
        '
        'Digito_Final_Importe
        '
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorDisabled = System.Drawing.Color.White
        Appearance22.FontData.BoldAsString = "False"
        Me.Digito_Final_Importe.Appearance = Appearance22
        Me.Digito_Final_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Final_Importe", True))
        Me.Digito_Final_Importe.Location = New System.Drawing.Point(121, 71)
        Me.Digito_Final_Importe.Name = "Digito_Final_Importe"
        Me.Digito_Final_Importe.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Final_Importe.TabIndex = 416
        Me.Digito_Final_Importe.Value = Nothing
        '
        'Digito_Inicial_Importe
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorDisabled = System.Drawing.Color.White
        Appearance23.FontData.BoldAsString = "False"
        Me.Digito_Inicial_Importe.Appearance = Appearance23
        Me.Digito_Inicial_Importe.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Digito_Inicial_Importe", True))
        Me.Digito_Inicial_Importe.Location = New System.Drawing.Point(121, 41)
        Me.Digito_Inicial_Importe.Name = "Digito_Inicial_Importe"
        Me.Digito_Inicial_Importe.Size = New System.Drawing.Size(52, 22)
        Me.Digito_Inicial_Importe.TabIndex = 416
        Me.Digito_Inicial_Importe.Value = Nothing
        '
        'AmountFinalDigitCaption
        '
        Me.AmountFinalDigitCaption.AutoSize = True
        Me.AmountFinalDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.AmountFinalDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.AmountFinalDigitCaption.Location = New System.Drawing.Point(24, 73)
        Me.AmountFinalDigitCaption.Name = "LblDigito_Final_Importe"
        Me.AmountFinalDigitCaption.Size = New System.Drawing.Size(79, 15)
        Me.AmountFinalDigitCaption.TabIndex = 2
        Me.AmountFinalDigitCaption.Text = "N.Dígito Final"
        '
        'AmountInitialDigitCaption
        '
        Me.AmountInitialDigitCaption.AutoSize = True
        Me.AmountInitialDigitCaption.BackColor = System.Drawing.Color.Transparent
        Me.AmountInitialDigitCaption.ForeColor = System.Drawing.Color.Black
        Me.AmountInitialDigitCaption.Location = New System.Drawing.Point(24, 44)
        Me.AmountInitialDigitCaption.Name = "LblDigito_Inicial_Importe"
        Me.AmountInitialDigitCaption.Size = New System.Drawing.Size(86, 15)
        Me.AmountInitialDigitCaption.TabIndex = 0
        Me.AmountInitialDigitCaption.Text = "N.Dígito Inicial"
        '
        'TerminalLabel
        '
        Me.TerminalLabel.AutoSize = True
        Me.TerminalLabel.BackColor = System.Drawing.Color.Transparent
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(215, 16)
        Me.TerminalLabel.Name = "TerminalLabel"
        Me.TerminalLabel.Size = New System.Drawing.Size(56, 15)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalBuscar
        '
        Me.TerminalBuscar.CausesValidation = False
        Me.TerminalBuscar.Cfg01_ControlEnlace = Nothing
        Me.TerminalBuscar.Cfg02_TablaSQL = Nothing
        Me.TerminalBuscar.Cfg03_ColumnasSQL = "*"
        Me.TerminalBuscar.Cfg04_WhereSQL = ""
        Me.TerminalBuscar.Cfg05_OrderBySQL = ""
        Me.TerminalBuscar.Cfg06_Enlazado_A_Clave = False
        Me.TerminalBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalBuscar.Location = New System.Drawing.Point(356, 14)
        Me.TerminalBuscar.Name = "TerminalBuscar"
        Me.TerminalBuscar.Size = New System.Drawing.Size(35, 20)
        Me.TerminalBuscar.TabIndex = 416
        Me.TerminalBuscar.TabStop = False
        Me.TerminalBuscar.Text = "..."
        Me.TerminalBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TerminalBuscar.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BalanzasBindingSource, "Terminal", True))
        Me.Terminal.Location = New System.Drawing.Point(290, 13)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(60, 21)
        Me.Terminal.TabIndex = 1
        Me.Terminal.Value = Nothing
        '
        'MainTabControl
        '
        Appearance24.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance24
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.White
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance26
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 100)
        Me.MainTabControl.Margin = New System.Windows.Forms.Padding(2)
        Me.MainTabControl.Name = "TellaNoPestanya1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(971, 559)
        Me.MainTabControl.TabIndex = 43
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Config. Código de Barras"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(967, 533)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewLineButton, Me.InsertLineButton, Me.DeleteLineButton, Me.MoveUpButton, Me.MoveDownButton, Me.HistoryButton, Me.RenumberButton, Me.CopyArticlesButton, Me.ConfigureScreenButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 679)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.MainToolStrip.Size = New System.Drawing.Size(984, 25)
        Me.MainToolStrip.TabIndex = 44
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'NewLineButton
        '
        Me.NewLineButton.Image = Global.My.Resources.Resources.Image50
        Me.NewLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewLineButton.Name = "tsbNuevaLinea"
        Me.NewLineButton.Size = New System.Drawing.Size(92, 22)
        Me.NewLineButton.Text = "Nueva Línea"
        '
        'InsertLineButton
        '
        Me.InsertLineButton.Image = Global.My.Resources.Resources.Image07
        Me.InsertLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InsertLineButton.Name = "TsbInsertarLinea"
        Me.InsertLineButton.Size = New System.Drawing.Size(97, 22)
        Me.InsertLineButton.Text = "Insertar Línea"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.Image = Global.My.Resources.Resources.Image01
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(90, 22)
        Me.DeleteLineButton.Text = "Borrar Línea"
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Image = Global.My.Resources.Resources.Image25
        Me.MoveUpButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MoveUpButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveUpButton.Name = "TsbSubirLinea"
        Me.MoveUpButton.Size = New System.Drawing.Size(81, 22)
        Me.MoveUpButton.Text = "Subir Línea"
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Image = Global.My.Resources.Resources.Image24
        Me.MoveDownButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MoveDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MoveDownButton.Name = "TsbBajarLinea"
        Me.MoveDownButton.Size = New System.Drawing.Size(80, 22)
        Me.MoveDownButton.Text = "Bajar Línea"
        '
        'HistoryButton
        '
        Me.HistoryButton.Image = Global.My.Resources.Resources.Image42
        Me.HistoryButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HistoryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HistoryButton.Name = "Historico"
        Me.HistoryButton.Size = New System.Drawing.Size(72, 22)
        Me.HistoryButton.Text = "Histórico"
        '
        'RenumberButton
        '
        Me.RenumberButton.Image = Global.My.Resources.Resources.Image10
        Me.RenumberButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RenumberButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RenumberButton.Name = "Renumerar"
        Me.RenumberButton.Size = New System.Drawing.Size(173, 22)
        Me.RenumberButton.Text = "Núm. Ident.  Automático"
        '
        'CopyArticlesButton
        '
        Me.CopyArticlesButton.Image = Global.My.Resources.Resources.Image45
        Me.CopyArticlesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyArticlesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyArticlesButton.Name = "CopiarArticulos"
        Me.CopyArticlesButton.Size = New System.Drawing.Size(161, 22)
        Me.CopyArticlesButton.Text = "Copiar Artículos del Perfil"
        '
        'ConfigureScreenButton
        '
        Me.ConfigureScreenButton.Image = Global.My.Resources.Resources.Image05
        Me.ConfigureScreenButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConfigureScreenButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConfigureScreenButton.Name = "Configurar"
        Me.ConfigureScreenButton.Size = New System.Drawing.Size(111, 22)
        Me.ConfigureScreenButton.Text = "Config. Pantalla"
        '
        'Descripcion
        '
        Me.Descripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Descripcion.Cfg01_ControlEnlace = Nothing
        Me.Descripcion.cfg02_TablaLectura = Nothing
        Me.Descripcion.cfg03_ColumnaLectura = Nothing
        Me.Descripcion.cfg04_ColumnaMostrar = Nothing
        Me.Descripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion.Location = New System.Drawing.Point(397, 14)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(354, 21)
        Me.Descripcion.TabIndex = 417
        Me.Descripcion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Descripcion.UseMnemonic = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Terminal)
        Me.Panel1.Controls.Add(Me.TerminalBuscar)
        Me.Panel1.Controls.Add(Me.TerminalLabel)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(968, 51)
        Me.Panel1.TabIndex = 45
        '
        'LabelDesignDataSet
        '
        Me.LabelDesignDataSet.DataSetName = "DsDisenyoEtiqueta"
        Me.LabelDesignDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelDesignBindingSource
        '
        Me.LabelDesignBindingSource.DataMember = "Etiqueta"
        Me.LabelDesignBindingSource.DataSource = Me.LabelDesignDataSet
        '
        'BalanzasAutoventaConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(984, 704)
        Me.Name = "FormConfig_BalanzasAutoventa"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Opcion_Salir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanzasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BalanzasDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Perfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Impresora, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Digito_Final_Articulos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Articulo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Digito_Final_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Unidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Cadena_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Final_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Activacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Digito_Final_Importe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digito_Inicial_Importe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LabelDesignDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BalanzasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BalanzasDataSet As CapaDatos.DsBalanzasAutoventa
    Friend WithEvents TerminalBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NewLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents InsertLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveUpButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MoveDownButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyArticlesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Descripcion As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ProfileDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ProfileSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Tipo_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents EAN_13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Cadena_Activacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Digito_Final_Activacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Activacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ActivationStringCaption As System.Windows.Forms.Label
    Friend WithEvents ActivationFinalDigitCaption As System.Windows.Forms.Label
    Friend WithEvents ActivationInitialDigitCaption As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Digito_Final_Importe As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Importe As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AmountFinalDigitCaption As System.Windows.Forms.Label
    Friend WithEvents AmountInitialDigitCaption As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Digito_Final_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Unidades As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents UnitsFinalDigitCaption As System.Windows.Forms.Label
    Friend WithEvents UnitsInitialDigitCaption As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Digito_Final_Articulos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Digito_Inicial_Articulo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleFinalDigitCaption As System.Windows.Forms.Label
    Friend WithEvents ArticleInitialDigitCaption As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents IdentifierLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ViewerLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ConfigureScreenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_PrecioLabel As System.Windows.Forms.Label
    Friend WithEvents ProfileCodeCaption As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PrinterMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PrinterDescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents PrinterSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelDesignSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Diseno_Etiquetas As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Impresora As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LabelDesignDataSet As Etiquetas.DsDisenyoEtiqueta
    Friend WithEvents LabelDesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Codigo_Perfil As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents AltoImagen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AnchoImagen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents HistoryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PassWord As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Opcion_Salir As CapaUtil.TellaNoEditorOption
    Friend WithEvents RenumberButton As System.Windows.Forms.ToolStripButton
End Class
