<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StreetMaintenanceForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Dto_Oferta = New CapaUtil.TellaNoEditorNumerico()
        Me.StreetData = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCalles = New CapaDatos.DsCalles()
        Me.Tipo_Precio_Oferta = New CapaUtil.TellaNoEditorNumerico()
        Me.Tipo_OfertaLabel = New System.Windows.Forms.Label()
        Me.Tipo_Oferta = New CapaUtil.TellaNoEditorOption()
        Me.Num_Final_Impar = New CapaUtil.TellaNoEditorTexto()
        Me.Num_Inicial_Impar = New CapaUtil.TellaNoEditorTexto()
        Me.Num_Final_Par = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Num_Inicial_Par = New CapaUtil.TellaNoEditorTexto()
        Me.ZoneNameLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.PopulationMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ZoneSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ZoneMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblCodigo_Zona = New System.Windows.Forms.Label()
        Me.Codigo_Zona = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNombre_Calle = New System.Windows.Forms.Label()
        Me.Nombre_Calle = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dto_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StreetData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCalles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Oferta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Final_Impar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Inicial_Impar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Final_Par, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Inicial_Par, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Zona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Calle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(677, 428)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(660, 348)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Dto_Oferta)
        Me.GroupBox1.Controls.Add(Me.Tipo_Precio_Oferta)
        Me.GroupBox1.Controls.Add(Me.Tipo_OfertaLabel)
        Me.GroupBox1.Controls.Add(Me.Tipo_Oferta)
        Me.GroupBox1.Controls.Add(Me.Num_Final_Impar)
        Me.GroupBox1.Controls.Add(Me.Num_Inicial_Impar)
        Me.GroupBox1.Controls.Add(Me.Num_Final_Par)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Num_Inicial_Par)
        Me.GroupBox1.Controls.Add(Me.ZoneNameLabel)
        Me.GroupBox1.Controls.Add(Me.PopulationMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PostalCodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.ZoneSearchButton)
        Me.GroupBox1.Controls.Add(Me.ZoneMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Zona)
        Me.GroupBox1.Controls.Add(Me.Codigo_Zona)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Calle)
        Me.GroupBox1.Controls.Add(Me.Nombre_Calle)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(646, 339)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(404, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 15)
        Me.Label6.TabIndex = 422
        Me.Label6.Text = "% Dto. Oferta"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(404, 261)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 15)
        Me.Label5.TabIndex = 421
        Me.Label5.Text = "Tipo Precio Oferta (0-5)"
        '
        'Dto_Oferta
        '
        Me.Dto_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Dto_Oferta", True))
        Me.Dto_Oferta.Location = New System.Drawing.Point(550, 284)
        Me.Dto_Oferta.Name = "Dto_Oferta"
        Me.Dto_Oferta.Size = New System.Drawing.Size(55, 22)
        Me.Dto_Oferta.TabIndex = 420
        Me.Dto_Oferta.Value = Nothing
        '
        'StreetData
        '
        Me.StreetData.DataMember = "Calles"
        Me.StreetData.DataSource = Me.DsCalles
        '
        'DsCalles
        '
        Me.DsCalles.DataSetName = "DsCalles"
        Me.DsCalles.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tipo_Precio_Oferta
        '
        Me.Tipo_Precio_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Tipo_Precio_Oferta", True))
        Me.Tipo_Precio_Oferta.Location = New System.Drawing.Point(550, 257)
        Me.Tipo_Precio_Oferta.Name = "Tipo_Precio_Oferta"
        Me.Tipo_Precio_Oferta.Size = New System.Drawing.Size(55, 22)
        Me.Tipo_Precio_Oferta.TabIndex = 419
        Me.Tipo_Precio_Oferta.Value = Nothing
        '
        'Tipo_OfertaLabel
        '
        Me.Tipo_OfertaLabel.AutoSize = True
        Me.Tipo_OfertaLabel.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_OfertaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_OfertaLabel.Location = New System.Drawing.Point(41, 238)
        Me.Tipo_OfertaLabel.Name = "Tipo_OfertaLabel"
        Me.Tipo_OfertaLabel.Size = New System.Drawing.Size(90, 15)
        Me.Tipo_OfertaLabel.TabIndex = 417
        Me.Tipo_OfertaLabel.Text = "Oferta General"
        '
        'Tipo_Oferta
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Tipo_Oferta.Appearance = Appearance9
        Me.Tipo_Oferta.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Oferta.BloquearEdicion = False
        Me.Tipo_Oferta.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Oferta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Tipo_Oferta", True))
        Me.Tipo_Oferta.ItemAppearance = Appearance10
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance11
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "NO Aplicar Oferta Calle"
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        ValueListItem6.Appearance = Appearance12
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "Oferta Precio"
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        ValueListItem7.Appearance = Appearance13
        ValueListItem7.DataValue = 3
        ValueListItem7.DisplayText = "Oferta %Dto."
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        ValueListItem8.Appearance = Appearance14
        ValueListItem8.DataValue = 4
        ValueListItem8.DisplayText = "Oferta Artículo"
        Me.Tipo_Oferta.Items.Add(ValueListItem5)
        Me.Tipo_Oferta.Items.Add(ValueListItem6)
        Me.Tipo_Oferta.Items.Add(ValueListItem7)
        Me.Tipo_Oferta.Items.Add(ValueListItem8)
        Me.Tipo_Oferta.ItemSpacingHorizontal = 2
        Me.Tipo_Oferta.ItemSpacingVertical = 2
        Me.Tipo_Oferta.Location = New System.Drawing.Point(157, 238)
        Me.Tipo_Oferta.Name = "Tipo_Oferta"
        Me.Tipo_Oferta.Size = New System.Drawing.Size(176, 68)
        Me.Tipo_Oferta.TabIndex = 418
        Me.Tipo_Oferta.TextIndentation = 2
        '
        'Num_Final_Impar
        '
        Me.Num_Final_Impar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Num_Final_Impar", True))
        Me.Num_Final_Impar.Location = New System.Drawing.Point(395, 139)
        Me.Num_Final_Impar.Name = "Num_Final_Impar"
        Me.Num_Final_Impar.Size = New System.Drawing.Size(84, 22)
        Me.Num_Final_Impar.TabIndex = 417
        '
        'Num_Inicial_Impar
        '
        Me.Num_Inicial_Impar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Num_Inicial_Impar", True))
        Me.Num_Inicial_Impar.Location = New System.Drawing.Point(157, 139)
        Me.Num_Inicial_Impar.Name = "Num_Inicial_Impar"
        Me.Num_Inicial_Impar.Size = New System.Drawing.Size(84, 22)
        Me.Num_Inicial_Impar.TabIndex = 416
        '
        'Num_Final_Par
        '
        Me.Num_Final_Par.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Num_Final_Par", True))
        Me.Num_Final_Par.Location = New System.Drawing.Point(395, 112)
        Me.Num_Final_Par.Name = "Num_Final_Par"
        Me.Num_Final_Par.Size = New System.Drawing.Size(84, 22)
        Me.Num_Final_Par.TabIndex = 415
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(301, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 414
        Me.Label4.Text = "Nº Final Impar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 15)
        Me.Label3.TabIndex = 412
        Me.Label3.Text = "Nº Inicial Impar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(301, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 410
        Me.Label2.Text = "Nº Final Par"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 15)
        Me.Label1.TabIndex = 408
        Me.Label1.Text = "Nº Inicial Par"
        '
        'Num_Inicial_Par
        '
        Me.Num_Inicial_Par.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Num_Inicial_Par", True))
        Me.Num_Inicial_Par.Location = New System.Drawing.Point(157, 112)
        Me.Num_Inicial_Par.Name = "Num_Inicial_Par"
        Me.Num_Inicial_Par.Size = New System.Drawing.Size(84, 22)
        Me.Num_Inicial_Par.TabIndex = 407
        '
        'ZoneNameLabel
        '
        Me.ZoneNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZoneNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZoneNameLabel.Cfg01_ControlEnlace = Nothing
        Me.ZoneNameLabel.cfg02_TablaLectura = Nothing
        Me.ZoneNameLabel.cfg03_ColumnaLectura = Nothing
        Me.ZoneNameLabel.cfg04_ColumnaMostrar = Nothing
        Me.ZoneNameLabel.Location = New System.Drawing.Point(293, 59)
        Me.ZoneNameLabel.Name = "ZlblZona"
        Me.ZoneNameLabel.Size = New System.Drawing.Size(312, 22)
        Me.ZoneNameLabel.TabIndex = 406
        Me.ZoneNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZoneNameLabel.UseMnemonic = False
        '
        'PopulationMaintenanceButton
        '
        Me.PopulationMaintenanceButton.CausesValidation = False
        Me.PopulationMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PopulationMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PopulationMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationMaintenanceButton.Location = New System.Drawing.Point(293, 166)
        Me.PopulationMaintenanceButton.Name = "MtoPoblaciones"
        Me.PopulationMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.PopulationMaintenanceButton.TabIndex = 405
        Me.PopulationMaintenanceButton.TabStop = False
        Me.PopulationMaintenanceButton.Text = ">>"
        Me.PopulationMaintenanceButton.UseVisualStyleBackColor = True
        '
        'PostalCodeSearchButton
        '
        Me.PostalCodeSearchButton.CausesValidation = False
        Me.PostalCodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PostalCodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.PostalCodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PostalCodeSearchButton.Cfg04_WhereSQL = ""
        Me.PostalCodeSearchButton.Cfg05_OrderBySQL = ""
        Me.PostalCodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PostalCodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(252, 166)
        Me.PostalCodeSearchButton.Name = "CPBuscar"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.PostalCodeSearchButton.TabIndex = 404
        Me.PostalCodeSearchButton.TabStop = False
        Me.PostalCodeSearchButton.Text = "..."
        Me.PostalCodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PostalCodeSearchButton.UseVisualStyleBackColor = True
        '
        'ZoneSearchButton
        '
        Me.ZoneSearchButton.CausesValidation = False
        Me.ZoneSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ZoneSearchButton.Cfg02_TablaSQL = Nothing
        Me.ZoneSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ZoneSearchButton.Cfg04_WhereSQL = ""
        Me.ZoneSearchButton.Cfg05_OrderBySQL = ""
        Me.ZoneSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ZoneSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneSearchButton.Location = New System.Drawing.Point(211, 59)
        Me.ZoneSearchButton.Name = "ZonaBuscar"
        Me.ZoneSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.ZoneSearchButton.TabIndex = 403
        Me.ZoneSearchButton.TabStop = False
        Me.ZoneSearchButton.Text = "..."
        Me.ZoneSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ZoneSearchButton.UseVisualStyleBackColor = True
        '
        'ZoneMaintenanceButton
        '
        Me.ZoneMaintenanceButton.CausesValidation = False
        Me.ZoneMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.ZoneMaintenanceButton.Cfg02_FormMto = Nothing
        Me.ZoneMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoneMaintenanceButton.Location = New System.Drawing.Point(252, 59)
        Me.ZoneMaintenanceButton.Name = "MtoZonas"
        Me.ZoneMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.ZoneMaintenanceButton.TabIndex = 402
        Me.ZoneMaintenanceButton.TabStop = False
        Me.ZoneMaintenanceButton.Text = ">>"
        Me.ZoneMaintenanceButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(252, 33)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 401
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(41, 37)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(157, 33)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(84, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'LblCodigo_Zona
        '
        Me.LblCodigo_Zona.AutoSize = True
        Me.LblCodigo_Zona.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo_Zona.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Zona.Location = New System.Drawing.Point(41, 63)
        Me.LblCodigo_Zona.Name = "LblCodigo_Zona"
        Me.LblCodigo_Zona.Size = New System.Drawing.Size(77, 15)
        Me.LblCodigo_Zona.TabIndex = 2
        Me.LblCodigo_Zona.Text = "Código Zona"
        '
        'Codigo_Zona
        '
        Me.Codigo_Zona.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Codigo_Zona", True))
        Me.Codigo_Zona.Location = New System.Drawing.Point(157, 59)
        Me.Codigo_Zona.Name = "Codigo_Zona"
        Me.Codigo_Zona.Size = New System.Drawing.Size(48, 22)
        Me.Codigo_Zona.TabIndex = 3
        Me.Codigo_Zona.Value = Nothing
        '
        'LblNombre_Calle
        '
        Me.LblNombre_Calle.AutoSize = True
        Me.LblNombre_Calle.BackColor = System.Drawing.Color.Transparent
        Me.LblNombre_Calle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Calle.Location = New System.Drawing.Point(41, 88)
        Me.LblNombre_Calle.Name = "LblNombre_Calle"
        Me.LblNombre_Calle.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Calle.TabIndex = 4
        Me.LblNombre_Calle.Text = "Nombre de la Calle"
        '
        'Nombre_Calle
        '
        Me.Nombre_Calle.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Nombre_Calle", True))
        Me.Nombre_Calle.Location = New System.Drawing.Point(157, 84)
        Me.Nombre_Calle.Name = "Nombre_Calle"
        Me.Nombre_Calle.Size = New System.Drawing.Size(448, 22)
        Me.Nombre_Calle.TabIndex = 5
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(41, 170)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 6
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(157, 166)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(89, 22)
        Me.Codigo_Postal.TabIndex = 7
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.BackColor = System.Drawing.Color.Transparent
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(41, 196)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 8
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StreetData, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(157, 192)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(448, 22)
        Me.Poblacion.TabIndex = 9
        '
        'MainTabs
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance1
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance2
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance15
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(7, 47)
        Me.MainTabs.Name = "UltraTabControl1"
        Me.MainTabs.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(664, 374)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(660, 348)
        '
        'FormCalles
        '
        Me.ClientSize = New System.Drawing.Size(677, 428)
        Me.Name = "FormCalles"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dto_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StreetData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCalles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Oferta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Final_Impar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Inicial_Impar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Final_Par, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Inicial_Par, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Zona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Calle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsCalles As CapaDatos.DsCalles
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents StreetData As BindingSource
    Friend WithEvents Codigo_Zona As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nombre_Calle As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LblCodigo_Zona As Label
    Friend WithEvents LblNombre_Calle As Label
    Friend WithEvents LblCodigo_Postal As Label
    Friend WithEvents LblPoblacion As Label
    Friend WithEvents PopulationMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZoneSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZoneMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ZoneNameLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label1 As Label
    Friend WithEvents Num_Inicial_Par As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Num_Final_Impar As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Num_Inicial_Impar As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Num_Final_Par As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo_Oferta As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Dto_Oferta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_Precio_Oferta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tipo_OfertaLabel As Label
End Class
