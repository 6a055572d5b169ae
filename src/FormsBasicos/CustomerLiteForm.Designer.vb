<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerLiteForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesDataSet = New CapaDatos.DsClientes()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.TownMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblNif = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Movil = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Fijo = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.LblProvincia = New System.Windows.Forms.Label()
        Me.Provincia = New CapaUtil.TellaNoEditorTexto()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Comercial = New System.Windows.Forms.Label()
        Me.Nombre_Comercial = New CapaUtil.TellaNoEditorTexto()
        Me.LblNombre_Fiscal = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.GeneralDataTwoPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.No_Pend_Si_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Avisar_Credito_Superado = New CapaUtil.TellaNoEditorCheck()
        Me.Credito = New CapaUtil.TellaNoEditorCheck()
        Me.LblImp_Max_Credito = New System.Windows.Forms.Label()
        Me.Imp_Max_Credito = New CapaUtil.TellaNoEditorNumerico()
        Me.LblImp_Pendiente_Cobrar = New System.Windows.Forms.Label()
        Me.Imp_Pendiente_Cobrar = New CapaUtil.TellaNoLabelFormat()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Tarifa_En_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.LblTipo_Precio = New System.Windows.Forms.Label()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescuento = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.VerifyDataButton = New System.Windows.Forms.ToolStripButton()
        Me.RecalculateAmountsButton = New System.Windows.Forms.ToolStripButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GeneralDataTwoPage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(969, 560)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(951, 453)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox1.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox1.Controls.Add(Me.TownMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PostalCodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblNif)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.LblProvincia)
        Me.GroupBox1.Controls.Add(Me.Provincia)
        Me.GroupBox1.Controls.Add(Me.LblPoblacion)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.LblCodigo_Postal)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.LblDireccion)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.Nombre_Comercial)
        Me.GroupBox1.Controls.Add(Me.LblNombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(942, 422)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(51, 325)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 457
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(170, 321)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(507, 22)
        Me.E_Mail.TabIndex = 458
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.ClientesDataSet
        '
        'ClientesDataSet
        '
        Me.ClientesDataSet.DataSetName = "DsClientes"
        Me.ClientesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(51, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 448
        Me.Label7.Text = "País de Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance1
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(170, 239)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 447
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(51, 268)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 444
        Me.Label20.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance2
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(170, 266)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(163, 21)
        Me.TipoDocumento_Cliente.TabIndex = 443
        '
        'lblAvisoNIF
        '
        Me.lblAvisoNIF.Activo = False
        Me.lblAvisoNIF.BackColor = System.Drawing.Color.Red
        Me.lblAvisoNIF.BackColor1 = System.Drawing.Color.Blue
        Me.lblAvisoNIF.BackColor2 = System.Drawing.Color.Red
        Me.lblAvisoNIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAvisoNIF.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoNIF.ForeColor = System.Drawing.Color.White
        Me.lblAvisoNIF.ForeColor1 = System.Drawing.Color.Yellow
        Me.lblAvisoNIF.ForeColor2 = System.Drawing.Color.White
        Me.lblAvisoNIF.Intervalo = 500.0R
        Me.lblAvisoNIF.Location = New System.Drawing.Point(683, 266)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(19, 22)
        Me.lblAvisoNIF.TabIndex = 422
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'TownMaintenanceButton
        '
        Me.TownMaintenanceButton.CausesValidation = False
        Me.TownMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.TownMaintenanceButton.Cfg02_FormMto = Nothing
        Me.TownMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TownMaintenanceButton.Location = New System.Drawing.Point(317, 155)
        Me.TownMaintenanceButton.Name = "MtoPoblaciones"
        Me.TownMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.TownMaintenanceButton.TabIndex = 400
        Me.TownMaintenanceButton.TabStop = False
        Me.TownMaintenanceButton.Text = ">>"
        Me.TownMaintenanceButton.UseVisualStyleBackColor = True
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
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(276, 155)
        Me.PostalCodeSearchButton.Name = "CPBuscar"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.PostalCodeSearchButton.TabIndex = 75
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(249, 43)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 74
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblNif
        '
        Me.LblNif.AutoSize = True
        Me.LblNif.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNif.Location = New System.Drawing.Point(393, 270)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(158, 15)
        Me.LblNif.TabIndex = 20
        Me.LblNif.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(561, 266)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(116, 22)
        Me.Nif.TabIndex = 21
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(275, 297)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 18
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(343, 293)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(90, 22)
        Me.Tel_Movil.TabIndex = 19
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(51, 296)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 16
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(170, 293)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Fijo.TabIndex = 17
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(51, 215)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 14
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(170, 211)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(507, 22)
        Me.Provincia.TabIndex = 15
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(51, 187)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 12
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(170, 183)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(507, 22)
        Me.Poblacion.TabIndex = 13
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(51, 159)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 10
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(170, 155)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 11
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(51, 131)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 8
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(170, 127)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(507, 22)
        Me.Direccion.TabIndex = 9
        '
        'LblNombre_Comercial
        '
        Me.LblNombre_Comercial.AutoSize = True
        Me.LblNombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Comercial.Location = New System.Drawing.Point(51, 103)
        Me.LblNombre_Comercial.Name = "LblNombre_Comercial"
        Me.LblNombre_Comercial.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Comercial.TabIndex = 4
        Me.LblNombre_Comercial.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(170, 99)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Comercial.TabIndex = 5
        '
        'LblNombre_Fiscal
        '
        Me.LblNombre_Fiscal.AutoSize = True
        Me.LblNombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Fiscal.Location = New System.Drawing.Point(51, 75)
        Me.LblNombre_Fiscal.Name = "LblNombre_Fiscal"
        Me.LblNombre_Fiscal.Size = New System.Drawing.Size(88, 15)
        Me.LblNombre_Fiscal.TabIndex = 2
        Me.LblNombre_Fiscal.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(170, 71)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Fiscal.TabIndex = 3
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(51, 47)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(170, 43)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'GeneralDataTwoPage
        '
        Me.GeneralDataTwoPage.Controls.Add(Me.GroupBox6)
        Me.GeneralDataTwoPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataTwoPage.Name = "UltraTabPageControl6"
        Me.GeneralDataTwoPage.Size = New System.Drawing.Size(951, 453)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.No_Pend_Si_Credito_Superado)
        Me.GroupBox6.Controls.Add(Me.Avisar_Credito_Superado)
        Me.GroupBox6.Controls.Add(Me.Credito)
        Me.GroupBox6.Controls.Add(Me.LblImp_Max_Credito)
        Me.GroupBox6.Controls.Add(Me.Imp_Max_Credito)
        Me.GroupBox6.Controls.Add(Me.LblImp_Pendiente_Cobrar)
        Me.GroupBox6.Controls.Add(Me.Imp_Pendiente_Cobrar)
        Me.GroupBox6.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox6.Controls.Add(Me.Aplicar_Tarifa_En_Venta)
        Me.GroupBox6.Controls.Add(Me.LblTipo_Precio)
        Me.GroupBox6.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox6.Controls.Add(Me.LblDescuento)
        Me.GroupBox6.Controls.Add(Me.Descuento)
        Me.GroupBox6.Controls.Add(Me.LblObservaciones)
        Me.GroupBox6.Controls.Add(Me.Observaciones)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(90, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(744, 402)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        '
        'No_Pend_Si_Credito_Superado
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.No_Pend_Si_Credito_Superado.Appearance = Appearance3
        Me.No_Pend_Si_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.No_Pend_Si_Credito_Superado.BitAsociado = 0
        Me.No_Pend_Si_Credito_Superado.BloquearEdicion = False
        Me.No_Pend_Si_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.No_Pend_Si_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "No_Pend_Si_Credito_Superado", True))
        Me.No_Pend_Si_Credito_Superado.Location = New System.Drawing.Point(49, 205)
        Me.No_Pend_Si_Credito_Superado.Name = "No_Pend_Si_Credito_Superado"
        Me.No_Pend_Si_Credito_Superado.Size = New System.Drawing.Size(299, 20)
        Me.No_Pend_Si_Credito_Superado.TabIndex = 461
        Me.No_Pend_Si_Credito_Superado.Text = "No dejar nunca pendiente si crédito superado"
        '
        'Avisar_Credito_Superado
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Avisar_Credito_Superado.Appearance = Appearance4
        Me.Avisar_Credito_Superado.BackColor = System.Drawing.Color.Transparent
        Me.Avisar_Credito_Superado.BitAsociado = 0
        Me.Avisar_Credito_Superado.BloquearEdicion = False
        Me.Avisar_Credito_Superado.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Avisar_Credito_Superado.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "Avisar_Credito_Superado", True))
        Me.Avisar_Credito_Superado.Location = New System.Drawing.Point(49, 175)
        Me.Avisar_Credito_Superado.Name = "Avisar_Credito_Superado"
        Me.Avisar_Credito_Superado.Size = New System.Drawing.Size(299, 20)
        Me.Avisar_Credito_Superado.TabIndex = 460
        Me.Avisar_Credito_Superado.Text = "Avisar si crédito superado"
        '
        'Credito
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.Credito.Appearance = Appearance5
        Me.Credito.BackColor = System.Drawing.Color.Transparent
        Me.Credito.BitAsociado = 0
        Me.Credito.BloquearEdicion = False
        Me.Credito.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Credito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "Credito", True))
        Me.Credito.Location = New System.Drawing.Point(49, 146)
        Me.Credito.Name = "Credito"
        Me.Credito.Size = New System.Drawing.Size(299, 20)
        Me.Credito.TabIndex = 459
        Me.Credito.Text = "Cliente con Crédito"
        '
        'LblImp_Max_Credito
        '
        Me.LblImp_Max_Credito.AutoSize = True
        Me.LblImp_Max_Credito.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Max_Credito.Location = New System.Drawing.Point(394, 209)
        Me.LblImp_Max_Credito.Name = "LblImp_Max_Credito"
        Me.LblImp_Max_Credito.Size = New System.Drawing.Size(143, 15)
        Me.LblImp_Max_Credito.TabIndex = 457
        Me.LblImp_Max_Credito.Text = "Importe Máximo Crédito"
        '
        'Imp_Max_Credito
        '
        Me.Imp_Max_Credito.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Imp_Max_Credito", True))
        Me.Imp_Max_Credito.Location = New System.Drawing.Point(591, 205)
        Me.Imp_Max_Credito.Name = "Imp_Max_Credito"
        Me.Imp_Max_Credito.Size = New System.Drawing.Size(100, 22)
        Me.Imp_Max_Credito.TabIndex = 458
        Me.Imp_Max_Credito.Value = Nothing
        '
        'LblImp_Pendiente_Cobrar
        '
        Me.LblImp_Pendiente_Cobrar.AutoSize = True
        Me.LblImp_Pendiente_Cobrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImp_Pendiente_Cobrar.Location = New System.Drawing.Point(394, 179)
        Me.LblImp_Pendiente_Cobrar.Name = "LblImp_Pendiente_Cobrar"
        Me.LblImp_Pendiente_Cobrar.Size = New System.Drawing.Size(163, 15)
        Me.LblImp_Pendiente_Cobrar.TabIndex = 455
        Me.LblImp_Pendiente_Cobrar.Text = "Importe Pendiente a Cobrar"
        '
        'Imp_Pendiente_Cobrar
        '
        Me.Imp_Pendiente_Cobrar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Imp_Pendiente_Cobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Imp_Pendiente_Cobrar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Imp_Pendiente_Cobrar", True))
        Me.Imp_Pendiente_Cobrar.Location = New System.Drawing.Point(591, 175)
        Me.Imp_Pendiente_Cobrar.Name = "Imp_Pendiente_Cobrar"
        Me.Imp_Pendiente_Cobrar.Size = New System.Drawing.Size(100, 23)
        Me.Imp_Pendiente_Cobrar.TabIndex = 456
        Me.Imp_Pendiente_Cobrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Imp_Pendiente_Cobrar.Value = Nothing
        Me.Imp_Pendiente_Cobrar.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.Imp_Pendiente_Cobrar.VerFechaLimite = New Date(CType(0, Long))
        '
        'Cliente_Habitual
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance6
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(49, 105)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(299, 15)
        Me.Cliente_Habitual.TabIndex = 454
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Aplicar_Tarifa_En_Venta
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Tarifa_En_Venta.Appearance = Appearance7
        Me.Aplicar_Tarifa_En_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Tarifa_En_Venta.BitAsociado = 0
        Me.Aplicar_Tarifa_En_Venta.BloquearEdicion = False
        Me.Aplicar_Tarifa_En_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Tarifa_En_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "Aplicar_Tarifa_En_Venta", True))
        Me.Aplicar_Tarifa_En_Venta.Location = New System.Drawing.Point(49, 79)
        Me.Aplicar_Tarifa_En_Venta.Name = "Aplicar_Tarifa_En_Venta"
        Me.Aplicar_Tarifa_En_Venta.Size = New System.Drawing.Size(299, 20)
        Me.Aplicar_Tarifa_En_Venta.TabIndex = 453
        Me.Aplicar_Tarifa_En_Venta.Text = "Aplicar esta tarifa en tickets y facturas del TPV"
        '
        'LblTipo_Precio
        '
        Me.LblTipo_Precio.AutoSize = True
        Me.LblTipo_Precio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Precio.Location = New System.Drawing.Point(46, 41)
        Me.LblTipo_Precio.Name = "LblTipo_Precio"
        Me.LblTipo_Precio.Size = New System.Drawing.Size(100, 15)
        Me.LblTipo_Precio.TabIndex = 451
        Me.LblTipo_Precio.Text = "Tipo Precio (1-5)"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(165, 37)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(39, 22)
        Me.Tipo_Precio.TabIndex = 452
        Me.Tipo_Precio.Value = Nothing
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.Location = New System.Drawing.Point(271, 41)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(41, 15)
        Me.LblDescuento.TabIndex = 449
        Me.LblDescuento.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(324, 37)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(57, 22)
        Me.Descuento.TabIndex = 450
        Me.Descuento.Value = Nothing
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(46, 260)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 447
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(165, 258)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(526, 103)
        Me.Observaciones.TabIndex = 448
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "FK_Cliente_Empleados_Clientes"
        Me.EmployeesBindingSource.DataSource = Me.ClientesBindingSource
        '
        'MainTabs
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance8
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabs.ClientAreaAppearance = Appearance10
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.GeneralDataTwoPage)
        Me.MainTabs.Location = New System.Drawing.Point(9, 48)
        Me.MainTabs.Name = "Pestanya"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(955, 479)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.GeneralDataTwoPage
        UltraTab2.Text = "Datos Generales 2"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(951, 453)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerifyDataButton, Me.RecalculateAmountsButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 535)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(969, 25)
        Me.BottomToolStrip.TabIndex = 34
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'VerifyDataButton
        '
        Me.VerifyDataButton.Image = My.Resources.Resources.yqd
        Me.VerifyDataButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerifyDataButton.Name = "BtnVerificar"
        Me.VerifyDataButton.Size = New System.Drawing.Size(222, 22)
        Me.VerifyDataButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'RecalculateAmountsButton
        '
        Me.RecalculateAmountsButton.Image = My.Resources.Resources.yqu
        Me.RecalculateAmountsButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RecalculateAmountsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RecalculateAmountsButton.Name = "RecalcularImportes"
        Me.RecalculateAmountsButton.Size = New System.Drawing.Size(131, 22)
        Me.RecalculateAmountsButton.Text = "Recalcular Importes"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(54, 360)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 15)
        Me.Label8.TabIndex = 469
        Me.Label8.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fiscal del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(54, 380)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 470
        '
        'CustomerLiteForm
        '
        Me.ClientSize = New System.Drawing.Size(969, 560)
        Me.Name = "FormClientesLite"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Provincia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Comercial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fiscal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GeneralDataTwoPage.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Imp_Max_Credito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesDataSet As CapaDatos.DsClientes
    Friend WithEvents LblNif As System.Windows.Forms.Label
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Movil As System.Windows.Forms.Label
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Fijo As System.Windows.Forms.Label
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblProvincia As System.Windows.Forms.Label
    Friend WithEvents Provincia As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo_Postal As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDireccion As System.Windows.Forms.Label
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNombre_Comercial As System.Windows.Forms.Label
    Friend WithEvents Nombre_Comercial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNombre_Fiscal As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TownMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents EmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents lblAvisoNIF As CapaUtil.TellaNoLabelParpadeo
    Private WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents GeneralDataTwoPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Cliente_Habitual As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_Tarifa_En_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblTipo_Precio As System.Windows.Forms.Label
    Friend WithEvents Tipo_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescuento As System.Windows.Forms.Label
    Friend WithEvents Descuento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblObservaciones As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents VerifyDataButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecalculateAmountsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents No_Pend_Si_Credito_Superado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Avisar_Credito_Superado As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Credito As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblImp_Max_Credito As System.Windows.Forms.Label
    Friend WithEvents Imp_Max_Credito As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblImp_Pendiente_Cobrar As System.Windows.Forms.Label
    Friend WithEvents Imp_Pendiente_Cobrar As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto

End Class
