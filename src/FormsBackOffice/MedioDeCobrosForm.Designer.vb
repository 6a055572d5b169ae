<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MedioDeCobrosForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de windows Forms
    Private components As System.ComponentModel.IContainer

    'Nota: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cuenta_Contable = New CapaUtil.TellaNoEditorTexto
        Me.MedioDeCobrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMedioDeCobros = New CapaDatos_Gestion.DsMedioDeCobros
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.NombreLabel = New System.Windows.Forms.Label
        Me.PoblacionLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Persona_Juridica_Fisica = New CapaUtil.TellaNoEditorOption
        Me.Label3 = New System.Windows.Forms.Label
        Me.Tipo_Mandato = New CapaUtil.TellaNoEditorOption
        Me.Label2 = New System.Windows.Forms.Label
        Me.BIC = New CapaUtil.TellaNoEditorTexto
        Me.Cuenta_IBAN = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_Pais = New CapaUtil.TellaNoEditorTexto
        Me.Label1 = New System.Windows.Forms.Label
        Me.Sufijo_Facturacion = New CapaUtil.TellaNoEditorNumerico
        Me.SufijoFacturacionLabel = New System.Windows.Forms.Label
        Me.Cta_Bancaria_IngresoLabel = New System.Windows.Forms.Label
        Me.Cta_Bancaria_Ingreso = New CapaUtil.TellaNoEditorTexto
        Me.Nif_OrdenanteLabel = New System.Windows.Forms.Label
        Me.Nif_Ordenante = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_OrdenanteLabel = New System.Windows.Forms.Label
        Me.Nombre_Ordenante = New CapaUtil.TellaNoEditorTexto
        Me.Nif_PresentandorLabel = New System.Windows.Forms.Label
        Me.Nif_Presentandor = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_PresentadorLabel = New System.Windows.Forms.Label
        Me.Nombre_Presentador = New CapaUtil.TellaNoEditorTexto
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Cuenta_Contable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedioDeCobrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedioDeCobros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Mandato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Pais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sufijo_Facturacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cta_Bancaria_Ingreso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif_Presentandor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Presentador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(693, 452)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(674, 368)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.Cuenta_Contable)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(632, 173)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Cuenta_Contable
        '
        Me.Cuenta_Contable.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Cuenta_Contable", True))
        Me.Cuenta_Contable.Location = New System.Drawing.Point(133, 103)
        Me.Cuenta_Contable.Name = "Cuenta_Contable"
        Me.Cuenta_Contable.Size = New System.Drawing.Size(182, 22)
        Me.Cuenta_Contable.TabIndex = 82
        '
        'MedioDeCobrosBindingSource
        '
        Me.MedioDeCobrosBindingSource.DataMember = "MedioDeCobros"
        Me.MedioDeCobrosBindingSource.DataSource = Me.DsMedioDeCobros
        '
        'DsMedioDeCobros
        '
        Me.DsMedioDeCobros.DataSetName = "DsMedioDeCobros"
        Me.DsMedioDeCobros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(133, 76)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(465, 22)
        Me.Descripcion.TabIndex = 80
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(196, 50)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(35, 52)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(35, 78)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(75, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Descripción"
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(35, 105)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(82, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Cta. Contable"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(674, 368)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Persona_Juridica_Fisica)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Tipo_Mandato)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.BIC)
        Me.GroupBox2.Controls.Add(Me.Cuenta_IBAN)
        Me.GroupBox2.Controls.Add(Me.Codigo_Pais)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Sufijo_Facturacion)
        Me.GroupBox2.Controls.Add(Me.SufijoFacturacionLabel)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria_IngresoLabel)
        Me.GroupBox2.Controls.Add(Me.Cta_Bancaria_Ingreso)
        Me.GroupBox2.Controls.Add(Me.Nif_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.Nif_Ordenante)
        Me.GroupBox2.Controls.Add(Me.Nombre_OrdenanteLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_Ordenante)
        Me.GroupBox2.Controls.Add(Me.Nif_PresentandorLabel)
        Me.GroupBox2.Controls.Add(Me.Nif_Presentandor)
        Me.GroupBox2.Controls.Add(Me.Nombre_PresentadorLabel)
        Me.GroupBox2.Controls.Add(Me.Nombre_Presentador)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(632, 321)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'Persona_Juridica_Fisica
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Persona_Juridica_Fisica.Appearance = Appearance2
        Me.Persona_Juridica_Fisica.BackColor = System.Drawing.Color.Transparent
        Me.Persona_Juridica_Fisica.BloquearEdicion = False
        Me.Persona_Juridica_Fisica.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Persona_Juridica_Fisica.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Persona_Juridica_Fisica", True))
        Me.Persona_Juridica_Fisica.ItemAppearance = Appearance1
        Me.Persona_Juridica_Fisica.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Persona Jurídica"
        ValueListItem1.DataValue = 2
        ValueListItem1.DisplayText = "Persona Física"
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem2)
        Me.Persona_Juridica_Fisica.Items.Add(ValueListItem1)
        Me.Persona_Juridica_Fisica.ItemSpacingHorizontal = 2
        Me.Persona_Juridica_Fisica.ItemSpacingVertical = 2
        Me.Persona_Juridica_Fisica.Location = New System.Drawing.Point(366, 250)
        Me.Persona_Juridica_Fisica.Name = "Persona_Juridica_Fisica"
        Me.Persona_Juridica_Fisica.Size = New System.Drawing.Size(179, 46)
        Me.Persona_Juridica_Fisica.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 253)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Tipo de Mandato"
        '
        'Tipo_Mandato
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Tipo_Mandato.Appearance = Appearance4
        Me.Tipo_Mandato.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_Mandato.BloquearEdicion = False
        Me.Tipo_Mandato.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_Mandato.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Tipo_Mandato", True))
        Me.Tipo_Mandato.ItemAppearance = Appearance3
        Me.Tipo_Mandato.ItemOrigin = New System.Drawing.Point(2, 0)
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "CORE"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "COR1"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "B2B"
        Me.Tipo_Mandato.Items.Add(ValueListItem5)
        Me.Tipo_Mandato.Items.Add(ValueListItem4)
        Me.Tipo_Mandato.Items.Add(ValueListItem3)
        Me.Tipo_Mandato.ItemSpacingHorizontal = 2
        Me.Tipo_Mandato.ItemSpacingVertical = 2
        Me.Tipo_Mandato.Location = New System.Drawing.Point(183, 252)
        Me.Tipo_Mandato.Name = "Tipo_Mandato"
        Me.Tipo_Mandato.Size = New System.Drawing.Size(96, 51)
        Me.Tipo_Mandato.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Agencia Receptora (BIC)"
        '
        'BIC
        '
        Me.BIC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "BIC", True))
        Me.BIC.Location = New System.Drawing.Point(183, 215)
        Me.BIC.Name = "BIC"
        Me.BIC.Size = New System.Drawing.Size(144, 22)
        Me.BIC.TabIndex = 18
        '
        'Cuenta_IBAN
        '
        Me.Cuenta_IBAN.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Cuenta_IBAN", True))
        Me.Cuenta_IBAN.Location = New System.Drawing.Point(183, 134)
        Me.Cuenta_IBAN.Name = "Cuenta_IBAN"
        Me.Cuenta_IBAN.Size = New System.Drawing.Size(54, 22)
        Me.Cuenta_IBAN.TabIndex = 17
        '
        'Codigo_Pais
        '
        Me.Codigo_Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Codigo_Pais", True))
        Me.Codigo_Pais.Location = New System.Drawing.Point(183, 188)
        Me.Codigo_Pais.Name = "Codigo_Pais"
        Me.Codigo_Pais.Size = New System.Drawing.Size(54, 22)
        Me.Codigo_Pais.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Código País"
        '
        'Sufijo_Facturacion
        '
        Me.Sufijo_Facturacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Sufijo_Facturacion", True))
        Me.Sufijo_Facturacion.Location = New System.Drawing.Point(183, 161)
        Me.Sufijo_Facturacion.Name = "Sufijo_Facturacion"
        Me.Sufijo_Facturacion.Size = New System.Drawing.Size(54, 22)
        Me.Sufijo_Facturacion.TabIndex = 14
        Me.Sufijo_Facturacion.Value = Nothing
        '
        'SufijoFacturacionLabel
        '
        Me.SufijoFacturacionLabel.AutoSize = True
        Me.SufijoFacturacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SufijoFacturacionLabel.Location = New System.Drawing.Point(26, 163)
        Me.SufijoFacturacionLabel.Name = "Sufijo_FacturacionLabel"
        Me.SufijoFacturacionLabel.Size = New System.Drawing.Size(109, 15)
        Me.SufijoFacturacionLabel.TabIndex = 12
        Me.SufijoFacturacionLabel.Text = "Sufijo Facturación"
        '
        'Cta_Bancaria_IngresoLabel
        '
        Me.Cta_Bancaria_IngresoLabel.AutoSize = True
        Me.Cta_Bancaria_IngresoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cta_Bancaria_IngresoLabel.Location = New System.Drawing.Point(26, 136)
        Me.Cta_Bancaria_IngresoLabel.Name = "Cta_Bancaria_IngresoLabel"
        Me.Cta_Bancaria_IngresoLabel.Size = New System.Drawing.Size(113, 15)
        Me.Cta_Bancaria_IngresoLabel.TabIndex = 10
        Me.Cta_Bancaria_IngresoLabel.Text = "Cta. Ingreso (IBAN)"
        '
        'Cta_Bancaria_Ingreso
        '
        Me.Cta_Bancaria_Ingreso.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Cta_Bancaria_Ingreso", True))
        Me.Cta_Bancaria_Ingreso.Location = New System.Drawing.Point(243, 134)
        Me.Cta_Bancaria_Ingreso.Name = "Cta_Bancaria_Ingreso"
        Me.Cta_Bancaria_Ingreso.Size = New System.Drawing.Size(205, 22)
        Me.Cta_Bancaria_Ingreso.TabIndex = 11
        '
        'Nif_OrdenanteLabel
        '
        Me.Nif_OrdenanteLabel.AutoSize = True
        Me.Nif_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_OrdenanteLabel.Location = New System.Drawing.Point(26, 109)
        Me.Nif_OrdenanteLabel.Name = "Nif_OrdenanteLabel"
        Me.Nif_OrdenanteLabel.Size = New System.Drawing.Size(85, 15)
        Me.Nif_OrdenanteLabel.TabIndex = 8
        Me.Nif_OrdenanteLabel.Text = "Nif Ordenante"
        '
        'Nif_Ordenante
        '
        Me.Nif_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Nif_Ordenante", True))
        Me.Nif_Ordenante.Location = New System.Drawing.Point(183, 107)
        Me.Nif_Ordenante.Name = "Nif_Ordenante"
        Me.Nif_Ordenante.Size = New System.Drawing.Size(144, 22)
        Me.Nif_Ordenante.TabIndex = 9
        '
        'Nombre_OrdenanteLabel
        '
        Me.Nombre_OrdenanteLabel.AutoSize = True
        Me.Nombre_OrdenanteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_OrdenanteLabel.Location = New System.Drawing.Point(26, 82)
        Me.Nombre_OrdenanteLabel.Name = "Nombre_OrdenanteLabel"
        Me.Nombre_OrdenanteLabel.Size = New System.Drawing.Size(115, 15)
        Me.Nombre_OrdenanteLabel.TabIndex = 6
        Me.Nombre_OrdenanteLabel.Text = "Nombre Ordenante"
        '
        'Nombre_Ordenante
        '
        Me.Nombre_Ordenante.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Nombre_Ordenante", True))
        Me.Nombre_Ordenante.Location = New System.Drawing.Point(183, 80)
        Me.Nombre_Ordenante.Name = "Nombre_Ordenante"
        Me.Nombre_Ordenante.Size = New System.Drawing.Size(384, 22)
        Me.Nombre_Ordenante.TabIndex = 7
        '
        'Nif_PresentandorLabel
        '
        Me.Nif_PresentandorLabel.AutoSize = True
        Me.Nif_PresentandorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nif_PresentandorLabel.Location = New System.Drawing.Point(26, 55)
        Me.Nif_PresentandorLabel.Name = "Nif_PresentandorLabel"
        Me.Nif_PresentandorLabel.Size = New System.Drawing.Size(103, 15)
        Me.Nif_PresentandorLabel.TabIndex = 2
        Me.Nif_PresentandorLabel.Text = "Nif Presentandor"
        '
        'Nif_Presentandor
        '
        Me.Nif_Presentandor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Nif_Presentandor", True))
        Me.Nif_Presentandor.Location = New System.Drawing.Point(183, 53)
        Me.Nif_Presentandor.Name = "Nif_Presentandor"
        Me.Nif_Presentandor.Size = New System.Drawing.Size(144, 22)
        Me.Nif_Presentandor.TabIndex = 3
        '
        'Nombre_PresentadorLabel
        '
        Me.Nombre_PresentadorLabel.AutoSize = True
        Me.Nombre_PresentadorLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_PresentadorLabel.Location = New System.Drawing.Point(26, 28)
        Me.Nombre_PresentadorLabel.Name = "Nombre_PresentadorLabel"
        Me.Nombre_PresentadorLabel.Size = New System.Drawing.Size(126, 15)
        Me.Nombre_PresentadorLabel.TabIndex = 0
        Me.Nombre_PresentadorLabel.Text = "Nombre Presentador"
        '
        'Nombre_Presentador
        '
        Me.Nombre_Presentador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Nombre_Presentador", True))
        Me.Nombre_Presentador.Location = New System.Drawing.Point(183, 26)
        Me.Nombre_Presentador.Name = "Nombre_Presentador"
        Me.Nombre_Presentador.Size = New System.Drawing.Size(384, 22)
        Me.Nombre_Presentador.TabIndex = 1
        '
        'MainTabs
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance5
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance7
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(8, 49)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(678, 394)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Emisión de Recibos"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(674, 368)
        '
        'Codigo
        '
        Me.Codigo.AutoSize = False
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MedioDeCobrosBindingSource, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Codigo.Location = New System.Drawing.Point(133, 50)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 21)
        Me.Codigo.TabIndex = 455
        Me.Codigo.Value = Nothing
        '
        'FormMedioDeCobros
        '
        Me.ClientSize = New System.Drawing.Size(693, 452)
        Me.Name = "FormMedioDeCobros"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Cuenta_Contable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedioDeCobrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedioDeCobros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Persona_Juridica_Fisica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Mandato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_IBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Pais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sufijo_Facturacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cta_Bancaria_Ingreso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Ordenante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif_Presentandor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Presentador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Cuenta_Contable As CapaUtil.TellaNoEditorTexto
    Friend WithEvents MedioDeCobrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMedioDeCobros As CapaDatos_Gestion.DsMedioDeCobros
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Cta_Bancaria_Ingreso As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nif_Ordenante As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Ordenante As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nif_Presentandor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre_Presentador As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Sufijo_Facturacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents NombreLabel As System.Windows.Forms.Label
    Friend WithEvents PoblacionLabel As System.Windows.Forms.Label
    Friend WithEvents SufijoFacturacionLabel As System.Windows.Forms.Label
    Friend WithEvents Cta_Bancaria_IngresoLabel As System.Windows.Forms.Label
    Friend WithEvents Nif_OrdenanteLabel As System.Windows.Forms.Label
    Friend WithEvents Nombre_OrdenanteLabel As System.Windows.Forms.Label
    Friend WithEvents Nif_PresentandorLabel As System.Windows.Forms.Label
    Friend WithEvents Nombre_PresentadorLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo_Pais As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cuenta_IBAN As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BIC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tipo_Mandato As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Persona_Juridica_Fisica As CapaUtil.TellaNoEditorOption
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
End Class
