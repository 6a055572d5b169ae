<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepartidoresForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya

    'REQUERIDO POR EL DISEÑADOR DE WINDOWS FORMS
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PopulationMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.RepartidoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepartidoresDataSet = New CapaDatos.DsRepartidores
        Me.LblNombre = New System.Windows.Forms.Label
        Me.Nombre = New CapaUtil.TellaNoEditorTexto
        Me.LblDireccion = New System.Windows.Forms.Label
        Me.Direccion = New CapaUtil.TellaNoEditorTexto
        Me.LblCodigo_Postal = New System.Windows.Forms.Label
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto
        Me.LblPoblacion = New System.Windows.Forms.Label
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.LblProvincia = New System.Windows.Forms.Label
        Me.Provincia = New CapaUtil.TellaNoEditorTexto
        Me.LblTel_Fijo = New System.Windows.Forms.Label
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto
        Me.LblTel_Movil = New System.Windows.Forms.Label
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto
        Me.LblNIF = New System.Windows.Forms.Label
        Me.NIF = New CapaUtil.TellaNoEditorTexto
        Me.LblTipo_Comision = New System.Windows.Forms.Label
        Me.Tipo_Comision = New CapaUtil.TellaNoEditorNumerico
        Me.LblE_Mail = New System.Windows.Forms.Label
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto
        Me.LblObservaciones = New System.Windows.Forms.Label
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto
        Me.MainTabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepartidoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepartidoresDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Comision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(766, 530)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(738, 451)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PopulationMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PostalCodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblNombre)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.LblDireccion)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.LblProvincia)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.LblNIF)
        Me.GroupBox1.Controls.Add(Me.NIF)
        Me.GroupBox1.Controls.Add(Me.LblTipo_Comision)
        Me.GroupBox1.Controls.Add(Me.Tipo_Comision)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.LblObservaciones)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(671, 407)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'PopulationMaintenanceButton
        '
        Me.PopulationMaintenanceButton.CausesValidation = False
        Me.PopulationMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PopulationMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PopulationMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationMaintenanceButton.Location = New System.Drawing.Point(309, 104)
        Me.PopulationMaintenanceButton.Name = "MtoPoblaciones"
        Me.PopulationMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.PopulationMaintenanceButton.TabIndex = 396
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
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(268, 104)
        Me.PostalCodeSearchButton.Name = "CPBuscar"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 20)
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(222, 24)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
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
        Me.LblCodigo.Location = New System.Drawing.Point(21, 27)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(162, 24)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(54, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'RepartidoresBindingSource
        '
        Me.RepartidoresBindingSource.DataMember = "Repartidores"
        Me.RepartidoresBindingSource.DataSource = Me.RepartidoresDataSet
        '
        'RepartidoresDataSet
        '
        Me.RepartidoresDataSet.DataSetName = "DsRepartidores"
        Me.RepartidoresDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(21, 53)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 2
        Me.LblNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(162, 50)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(452, 22)
        Me.Nombre.TabIndex = 3
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(21, 80)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 4
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(162, 77)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(452, 22)
        Me.Direccion.TabIndex = 5
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(21, 107)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 6
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(162, 104)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 7
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(21, 134)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 8
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(162, 131)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(452, 22)
        Me.Poblacion.TabIndex = 9
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(21, 161)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 10
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(162, 158)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(452, 22)
        Me.Provincia.TabIndex = 11
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(21, 188)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 12
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(162, 185)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(141, 22)
        Me.Tel_Fijo.TabIndex = 13
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(21, 215)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 14
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(162, 212)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(141, 22)
        Me.Tel_Movil.TabIndex = 15
        '
        'LblNIF
        '
        Me.LblNIF.AutoSize = True
        Me.LblNIF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNIF.Location = New System.Drawing.Point(21, 242)
        Me.LblNIF.Name = "LblNIF"
        Me.LblNIF.Size = New System.Drawing.Size(32, 15)
        Me.LblNIF.TabIndex = 16
        Me.LblNIF.Text = "N.I.F."
        '
        'NIF
        '
        Me.NIF.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "NIF", True))
        Me.NIF.Location = New System.Drawing.Point(162, 239)
        Me.NIF.Name = "NIF"
        Me.NIF.Size = New System.Drawing.Size(141, 22)
        Me.NIF.TabIndex = 17
        '
        'LblTipo_Comision
        '
        Me.LblTipo_Comision.AutoSize = True
        Me.LblTipo_Comision.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Comision.Location = New System.Drawing.Point(21, 269)
        Me.LblTipo_Comision.Name = "LblTipo_Comision"
        Me.LblTipo_Comision.Size = New System.Drawing.Size(116, 15)
        Me.LblTipo_Comision.TabIndex = 18
        Me.LblTipo_Comision.Text = "Tipo Comisión (0-5)"
        '
        'Tipo_Comision
        '
        Me.Tipo_Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Tipo_Comision", True))
        Me.Tipo_Comision.Location = New System.Drawing.Point(162, 266)
        Me.Tipo_Comision.Name = "Tipo_Comision"
        Me.Tipo_Comision.Size = New System.Drawing.Size(38, 22)
        Me.Tipo_Comision.TabIndex = 19
        Me.Tipo_Comision.Value = Nothing
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(21, 295)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 20
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(162, 292)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(452, 22)
        Me.E_Mail.TabIndex = 21
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(21, 322)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 22
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepartidoresBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(162, 319)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(452, 74)
        Me.Observaciones.TabIndex = 23
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 45)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(742, 477)
        Me.MainTabControl.TabIndex = 30
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(738, 451)
        '
        'RepartidoresForm
        '
        Me.ClientSize = New System.Drawing.Size(766, 530)
        Me.Name = "FormRepartidores"
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepartidoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepartidoresDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NIF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Comision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RepartidoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepartidoresDataSet As CapaDatos.DsRepartidores
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDireccion As System.Windows.Forms.Label
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo_Postal As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Fijo As System.Windows.Forms.Label
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Movil As System.Windows.Forms.Label
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNIF As System.Windows.Forms.Label
    Friend WithEvents NIF As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTipo_Comision As System.Windows.Forms.Label
    Friend WithEvents Tipo_Comision As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblObservaciones As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PopulationMaintenanceButton As CapaUtil.TellaNoBotonMto
End Class
