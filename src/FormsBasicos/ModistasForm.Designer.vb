<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModistasForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModistasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsModistas = New CapaDatos.DsModistas
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto
        Me.NIF = New CapaUtil.TellaNoEditorTexto
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto
        Me.Provincia = New CapaUtil.TellaNoEditorTexto
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto
        Me.Direccion = New CapaUtil.TellaNoEditorTexto
        Me.Nombre = New CapaUtil.TellaNoEditorTexto
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.TownMtoButton = New CapaUtil.TellaNoBotonMto
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.LblNombre = New System.Windows.Forms.Label
        Me.LblDireccion = New System.Windows.Forms.Label
        Me.LblCodigo_Postal = New System.Windows.Forms.Label
        Me.LblPoblacion = New System.Windows.Forms.Label
        Me.LblProvincia = New System.Windows.Forms.Label
        Me.LblTel_Fijo = New System.Windows.Forms.Label
        Me.LblTel_Movil = New System.Windows.Forms.Label
        Me.LblNIF = New System.Windows.Forms.Label
        Me.LblE_Mail = New System.Windows.Forms.Label
        Me.LblObservaciones = New System.Windows.Forms.Label
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModistasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsModistas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(664, 615)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(646, 535)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Grid)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.NIF)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.TownMtoButton)
        Me.GroupBox1.Controls.Add(Me.PostalCodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.LblNombre)
        Me.GroupBox1.Controls.Add(Me.LblDireccion)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.LblProvincia)
        Me.GroupBox1.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox1.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox1.Controls.Add(Me.LblNIF)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.LblObservaciones)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(630, 527)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LineasBindingSource
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance9
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn1.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn1})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance1
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance17.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
        ScrollBarLook3.Appearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance19
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.Grid.Location = New System.Drawing.Point(34, 346)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(565, 161)
        Me.Grid.TabIndex = 407
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_Modistas_Lineas_Modistas"
        Me.LineasBindingSource.DataSource = Me.ModistasBindingSource
        '
        'ModistasBindingSource
        '
        Me.ModistasBindingSource.DataMember = "Modistas"
        Me.ModistasBindingSource.DataSource = Me.DsModistas
        '
        'DsModistas
        '
        Me.DsModistas.DataSetName = "DsModistas"
        Me.DsModistas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(147, 263)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(452, 56)
        Me.Observaciones.TabIndex = 407
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(147, 236)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(452, 22)
        Me.E_Mail.TabIndex = 406
        '
        'NIF
        '
        Me.NIF.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "NIF", True))
        Me.NIF.Location = New System.Drawing.Point(147, 209)
        Me.NIF.Name = "NIF"
        Me.NIF.Size = New System.Drawing.Size(141, 22)
        Me.NIF.TabIndex = 405
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(458, 182)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(141, 22)
        Me.Tel_Movil.TabIndex = 404
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(147, 182)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(141, 22)
        Me.Tel_Fijo.TabIndex = 403
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(147, 155)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(452, 22)
        Me.Provincia.TabIndex = 402
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(147, 128)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(452, 22)
        Me.Poblacion.TabIndex = 401
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(147, 101)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 400
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(147, 74)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(452, 22)
        Me.Direccion.TabIndex = 399
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(147, 47)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(452, 22)
        Me.Nombre.TabIndex = 398
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ModistasBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(147, 20)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(54, 22)
        Me.Codigo.TabIndex = 397
        Me.Codigo.Value = Nothing
        '
        'TownMtoButton
        '
        Me.TownMtoButton.CausesValidation = False
        Me.TownMtoButton.Cfg01_ControlEnlace = Nothing
        Me.TownMtoButton.Cfg02_FormMto = Nothing
        Me.TownMtoButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TownMtoButton.Location = New System.Drawing.Point(294, 101)
        Me.TownMtoButton.Name = "MtoPoblaciones"
        Me.TownMtoButton.Size = New System.Drawing.Size(35, 22)
        Me.TownMtoButton.TabIndex = 396
        Me.TownMtoButton.TabStop = False
        Me.TownMtoButton.Text = ">>"
        Me.TownMtoButton.UseVisualStyleBackColor = True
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
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(253, 101)
        Me.PostalCodeSearchButton.Name = "CPBuscar"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.PostalCodeSearchButton.TabIndex = 78
        Me.PostalCodeSearchButton.TabStop = False
        Me.PostalCodeSearchButton.Text = "..."
        Me.PostalCodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PostalCodeSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(207, 20)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 77
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(31, 24)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(31, 50)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 2
        Me.LblNombre.Text = "Nombre"
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(31, 77)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 4
        Me.LblDireccion.Text = "Dirección"
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(31, 105)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 6
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(31, 131)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 8
        Me.LblPoblacion.Text = "Población"
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(31, 158)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 10
        Me.LblProvincia.Text = "Provincia"
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(31, 185)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 12
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(356, 185)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 14
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'LblNIF
        '
        Me.LblNIF.AutoSize = True
        Me.LblNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNIF.Location = New System.Drawing.Point(31, 212)
        Me.LblNIF.Name = "LblNIF"
        Me.LblNIF.Size = New System.Drawing.Size(32, 15)
        Me.LblNIF.TabIndex = 16
        Me.LblNIF.Text = "N.I.F."
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(31, 239)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 20
        Me.LblE_Mail.Text = "E-Mail"
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(31, 266)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 22
        Me.LblObservaciones.Text = "Observaciones"
        '
        'TabControl
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance20
        Me.TabControl.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance7.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance7.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.TabControl.Appearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance8.BorderAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance8.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance8.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
        Appearance8.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
        Me.TabControl.ClientAreaAppearance = Appearance8
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(7, 47)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(650, 561)
        Me.TabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(646, 535)
        '
        'FormModistas
        '
        Me.ClientSize = New System.Drawing.Size(664, 615)
        Me.Name = "FormModistas"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModistasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsModistas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TownMtoButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents LblDireccion As System.Windows.Forms.Label
    Friend WithEvents LblCodigo_Postal As System.Windows.Forms.Label
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents LblTel_Fijo As System.Windows.Forms.Label
    Friend WithEvents LblTel_Movil As System.Windows.Forms.Label
    Friend WithEvents LblNIF As System.Windows.Forms.Label
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents LblObservaciones As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ModistasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsModistas As CapaDatos.DsModistas
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents NIF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
End Class
