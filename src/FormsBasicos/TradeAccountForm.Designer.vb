<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TradeAccountForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente método
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pais = New CapaUtil.TellaNoEditorTexto()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientDataSet = New CapaDatos.DsClientes()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.NoEnviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.lblAvisoNIF = New CapaUtil.TellaNoLabelParpadeo()
        Me.Direccion2 = New CapaUtil.TellaNoEditorTexto()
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
        Me.SecondaryTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Tipo_Cliente = New CapaUtil.TellaNoEditorNumerico()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Fecha_Nacimiento = New CapaUtil.TellaNoEditorFecha()
        Me.Fecha_CaducidadTarjeta = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Motivo_Cliente_Inactivo = New CapaUtil.TellaNoEditorTexto()
        Me.Cliente_Inactivo = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Ofertas_En_TPV = New CapaUtil.TellaNoEditorCheck()
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPerfil = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticleProfileLabel = New System.Windows.Forms.Label()
        Me.ArticleProfileNumber = New CapaUtil.TellaNoEditorNumerico()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CodigoAlternativoCliente = New CapaUtil.TellaNoEditorTexto()
        Me.Numero_Identificacion_Local_TarjetasPrepago = New CapaUtil.TellaNoEditorTexto()
        Me.PrepaidCardIdLabel = New System.Windows.Forms.Label()
        Me.ClearCodeButton = New System.Windows.Forms.Button()
        Me.ReadCodeButton = New System.Windows.Forms.Button()
        Me.ProximityBraceletCode = New CapaUtil.TellaNoLabelAsociado()
        Me.ProximityBraceletLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cuenta_PGC = New CapaUtil.TellaNoEditorTexto()
        Me.Enviar_Email_Publicidad = New CapaUtil.TellaNoEditorCheck()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClientTypeLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ClientTypeMaintButton = New CapaUtil.TellaNoBotonMto()
        Me.ClientTypeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.Fecha_AltaLabel = New System.Windows.Forms.Label()
        Me.Fecha_Alta = New CapaUtil.TellaNoEditorFecha()
        Me.Cliente_Habitual = New CapaUtil.TellaNoEditorCheck()
        Me.Aplicar_Tarifa_En_Venta = New CapaUtil.TellaNoEditorCheck()
        Me.LblTipo_Precio = New System.Windows.Forms.Label()
        Me.Tipo_Precio = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescuento = New System.Windows.Forms.Label()
        Me.Descuento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblObservaciones = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.FidelityTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LastPointsMovementDate = New CapaUtil.TellaNoLabelFormat()
        Me.TotalPointsValue = New CapaUtil.TellaNoLabelFormat()
        Me.LastMovementDateLabel = New System.Windows.Forms.Label()
        Me.TotalPointsLabel = New System.Windows.Forms.Label()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.VerifyFiscalDataButton = New System.Windows.Forms.ToolStripButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SecondaryTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleProfileNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FidelityTabPage.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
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
        Me.PanelPpal.Size = New System.Drawing.Size(940, 618)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(913, 516)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Pais)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox1.Controls.Add(Me.NoEnviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.lblAvisoNIF)
        Me.GroupBox1.Controls.Add(Me.Direccion2)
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
        Me.GroupBox1.Location = New System.Drawing.Point(7, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(896, 499)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 463
        Me.Label4.Text = "País"
        '
        'Pais
        '
        Me.Pais.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Pais", True))
        Me.Pais.Location = New System.Drawing.Point(141, 279)
        Me.Pais.Name = "Pais"
        Me.Pais.Size = New System.Drawing.Size(507, 22)
        Me.Pais.TabIndex = 464
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Clientes"
        Me.ClientBindingSource.DataSource = Me.ClientDataSet
        '
        'ClientDataSet
        '
        Me.ClientDataSet.DataSetName = "DsClientes"
        Me.ClientDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 309)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 15)
        Me.Label7.TabIndex = 462
        Me.Label7.Text = "País de Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Appearance13.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance13
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(141, 307)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(172, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 461
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(22, 394)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 459
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(141, 390)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(507, 22)
        Me.E_Mail.TabIndex = 460
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(23, 337)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 444
        Me.Label20.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance3
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(141, 335)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(172, 21)
        Me.TipoDocumento_Cliente.TabIndex = 443
        '
        'NoEnviar_Documentacion_Email
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.NoEnviar_Documentacion_Email.Appearance = Appearance6
        Me.NoEnviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.NoEnviar_Documentacion_Email.BitAsociado = 0
        Me.NoEnviar_Documentacion_Email.BloquearEdicion = False
        Me.NoEnviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoEnviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "NoEnviar_Documentacion_Email", True))
        Me.NoEnviar_Documentacion_Email.Location = New System.Drawing.Point(428, 362)
        Me.NoEnviar_Documentacion_Email.Name = "NoEnviar_Documentacion_Email"
        Me.NoEnviar_Documentacion_Email.Size = New System.Drawing.Size(220, 20)
        Me.NoEnviar_Documentacion_Email.TabIndex = 431
        Me.NoEnviar_Documentacion_Email.Text = "No Enviar Documentos por E-mail"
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
        Me.lblAvisoNIF.Location = New System.Drawing.Point(654, 335)
        Me.lblAvisoNIF.Name = "lblAvisoNIF"
        Me.lblAvisoNIF.Size = New System.Drawing.Size(20, 22)
        Me.lblAvisoNIF.TabIndex = 421
        Me.lblAvisoNIF.Text = "!"
        Me.lblAvisoNIF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAvisoNIF.Visible = False
        '
        'Direccion2
        '
        Me.Direccion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion2", True))
        Me.Direccion2.Location = New System.Drawing.Point(141, 167)
        Me.Direccion2.Name = "Direccion2"
        Me.Direccion2.Size = New System.Drawing.Size(507, 22)
        Me.Direccion2.TabIndex = 405
        '
        'TownMaintenanceButton
        '
        Me.TownMaintenanceButton.CausesValidation = False
        Me.TownMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.TownMaintenanceButton.Cfg02_FormMto = Nothing
        Me.TownMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TownMaintenanceButton.Location = New System.Drawing.Point(288, 195)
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
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(247, 195)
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(220, 55)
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
        Me.LblNif.Location = New System.Drawing.Point(379, 339)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(158, 15)
        Me.LblNif.TabIndex = 20
        Me.LblNif.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(548, 335)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(100, 22)
        Me.Nif.TabIndex = 21
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(247, 366)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 18
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(314, 362)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(106, 22)
        Me.Tel_Movil.TabIndex = 19
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(22, 366)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 16
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(141, 362)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(100, 22)
        Me.Tel_Fijo.TabIndex = 17
        '
        'LblProvincia
        '
        Me.LblProvincia.AutoSize = True
        Me.LblProvincia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProvincia.Location = New System.Drawing.Point(22, 255)
        Me.LblProvincia.Name = "LblProvincia"
        Me.LblProvincia.Size = New System.Drawing.Size(60, 15)
        Me.LblProvincia.TabIndex = 14
        Me.LblProvincia.Text = "Provincia"
        '
        'Provincia
        '
        Me.Provincia.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Provincia", True))
        Me.Provincia.Location = New System.Drawing.Point(141, 251)
        Me.Provincia.Name = "Provincia"
        Me.Provincia.Size = New System.Drawing.Size(507, 22)
        Me.Provincia.TabIndex = 15
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(22, 227)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 12
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(141, 223)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(507, 22)
        Me.Poblacion.TabIndex = 13
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(22, 199)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 10
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(141, 195)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 11
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(22, 143)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 8
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(141, 139)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(507, 22)
        Me.Direccion.TabIndex = 9
        '
        'LblNombre_Comercial
        '
        Me.LblNombre_Comercial.AutoSize = True
        Me.LblNombre_Comercial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Comercial.Location = New System.Drawing.Point(22, 115)
        Me.LblNombre_Comercial.Name = "LblNombre_Comercial"
        Me.LblNombre_Comercial.Size = New System.Drawing.Size(113, 15)
        Me.LblNombre_Comercial.TabIndex = 4
        Me.LblNombre_Comercial.Text = "Nombre Comercial"
        '
        'Nombre_Comercial
        '
        Me.Nombre_Comercial.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Comercial", True))
        Me.Nombre_Comercial.Location = New System.Drawing.Point(141, 111)
        Me.Nombre_Comercial.Name = "Nombre_Comercial"
        Me.Nombre_Comercial.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Comercial.TabIndex = 5
        '
        'LblNombre_Fiscal
        '
        Me.LblNombre_Fiscal.AutoSize = True
        Me.LblNombre_Fiscal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Fiscal.Location = New System.Drawing.Point(22, 87)
        Me.LblNombre_Fiscal.Name = "LblNombre_Fiscal"
        Me.LblNombre_Fiscal.Size = New System.Drawing.Size(88, 15)
        Me.LblNombre_Fiscal.TabIndex = 2
        Me.LblNombre_Fiscal.Text = "Nombre Fiscal"
        '
        'Nombre_Fiscal
        '
        Me.Nombre_Fiscal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal", True))
        Me.Nombre_Fiscal.Location = New System.Drawing.Point(141, 83)
        Me.Nombre_Fiscal.Name = "Nombre_Fiscal"
        Me.Nombre_Fiscal.Size = New System.Drawing.Size(507, 22)
        Me.Nombre_Fiscal.TabIndex = 3
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(22, 59)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(141, 55)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(73, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'SecondaryTabPage
        '
        Me.SecondaryTabPage.Controls.Add(Me.GroupBox3)
        Me.SecondaryTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SecondaryTabPage.Name = "UltraTabPageControl3"
        Me.SecondaryTabPage.Size = New System.Drawing.Size(913, 516)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Tipo_Cliente)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Fecha_Nacimiento)
        Me.GroupBox3.Controls.Add(Me.Fecha_CaducidadTarjeta)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Motivo_Cliente_Inactivo)
        Me.GroupBox3.Controls.Add(Me.Cliente_Inactivo)
        Me.GroupBox3.Controls.Add(Me.Aplicar_Ofertas_En_TPV)
        Me.GroupBox3.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox3.Controls.Add(Me.LblPerfil)
        Me.GroupBox3.Controls.Add(Me.ArticleProfileLabel)
        Me.GroupBox3.Controls.Add(Me.ArticleProfileNumber)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.CodigoAlternativoCliente)
        Me.GroupBox3.Controls.Add(Me.Numero_Identificacion_Local_TarjetasPrepago)
        Me.GroupBox3.Controls.Add(Me.PrepaidCardIdLabel)
        Me.GroupBox3.Controls.Add(Me.ClearCodeButton)
        Me.GroupBox3.Controls.Add(Me.ReadCodeButton)
        Me.GroupBox3.Controls.Add(Me.ProximityBraceletCode)
        Me.GroupBox3.Controls.Add(Me.ProximityBraceletLabel)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Cuenta_PGC)
        Me.GroupBox3.Controls.Add(Me.Enviar_Email_Publicidad)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ClientTypeLabel)
        Me.GroupBox3.Controls.Add(Me.ClientTypeMaintButton)
        Me.GroupBox3.Controls.Add(Me.ClientTypeSearchButton)
        Me.GroupBox3.Controls.Add(Me.Fecha_AltaLabel)
        Me.GroupBox3.Controls.Add(Me.Fecha_Alta)
        Me.GroupBox3.Controls.Add(Me.Cliente_Habitual)
        Me.GroupBox3.Controls.Add(Me.Aplicar_Tarifa_En_Venta)
        Me.GroupBox3.Controls.Add(Me.LblTipo_Precio)
        Me.GroupBox3.Controls.Add(Me.Tipo_Precio)
        Me.GroupBox3.Controls.Add(Me.LblDescuento)
        Me.GroupBox3.Controls.Add(Me.Descuento)
        Me.GroupBox3.Controls.Add(Me.LblObservaciones)
        Me.GroupBox3.Controls.Add(Me.Observaciones)
        Me.GroupBox3.Location = New System.Drawing.Point(95, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(701, 450)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Tipo_Cliente
        '
        Me.Tipo_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Cliente", True))
        Me.Tipo_Cliente.Location = New System.Drawing.Point(165, 158)
        Me.Tipo_Cliente.Name = "Tipo_Cliente"
        Me.Tipo_Cliente.Size = New System.Drawing.Size(50, 22)
        Me.Tipo_Cliente.TabIndex = 489
        Me.Tipo_Cliente.Value = Nothing
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(443, 114)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 15)
        Me.Label25.TabIndex = 487
        Me.Label25.Text = "Fecha Nacimiento"
        '
        'Fecha_Nacimiento
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Nacimiento.Appearance = Appearance2
        Me.Fecha_Nacimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Nacimiento", True))
        Me.Fecha_Nacimiento.DataFilter = FiltroGridFecha4
        Me.Fecha_Nacimiento.Location = New System.Drawing.Point(557, 112)
        Me.Fecha_Nacimiento.Name = "Fecha_Nacimiento"
        Me.Fecha_Nacimiento.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Nacimiento.TabIndex = 488
        '
        'Fecha_CaducidadTarjeta
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_CaducidadTarjeta.Appearance = Appearance7
        Me.Fecha_CaducidadTarjeta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_CaducidadTarjeta", True))
        Me.Fecha_CaducidadTarjeta.DataFilter = FiltroGridFecha2
        Me.Fecha_CaducidadTarjeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Fecha_CaducidadTarjeta.Location = New System.Drawing.Point(550, 377)
        Me.Fecha_CaducidadTarjeta.Name = "Fecha_CaducidadTarjeta"
        Me.Fecha_CaducidadTarjeta.Size = New System.Drawing.Size(113, 21)
        Me.Fecha_CaducidadTarjeta.TabIndex = 486
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(382, 381)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 15)
        Me.Label6.TabIndex = 485
        Me.Label6.Text = "Fecha Caducidad Tarjeta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(38, 407)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 484
        Me.Label3.Text = "Motivo"
        '
        'Motivo_Cliente_Inactivo
        '
        Me.Motivo_Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Motivo_Cliente_Inactivo", True))
        Me.Motivo_Cliente_Inactivo.Location = New System.Drawing.Point(156, 404)
        Me.Motivo_Cliente_Inactivo.Name = "Motivo_Cliente_Inactivo"
        Me.Motivo_Cliente_Inactivo.Size = New System.Drawing.Size(507, 22)
        Me.Motivo_Cliente_Inactivo.TabIndex = 483
        '
        'Cliente_Inactivo
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Cliente_Inactivo.Appearance = Appearance11
        Me.Cliente_Inactivo.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Inactivo.BitAsociado = 0
        Me.Cliente_Inactivo.BloquearEdicion = False
        Me.Cliente_Inactivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Inactivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Inactivo", True))
        Me.Cliente_Inactivo.Location = New System.Drawing.Point(40, 378)
        Me.Cliente_Inactivo.Name = "Cliente_Inactivo"
        Me.Cliente_Inactivo.Size = New System.Drawing.Size(185, 20)
        Me.Cliente_Inactivo.TabIndex = 482
        Me.Cliente_Inactivo.Text = "Cliente Inactivo en TPV"
        '
        'Aplicar_Ofertas_En_TPV
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Ofertas_En_TPV.Appearance = Appearance4
        Me.Aplicar_Ofertas_En_TPV.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Ofertas_En_TPV.BitAsociado = 0
        Me.Aplicar_Ofertas_En_TPV.BloquearEdicion = False
        Me.Aplicar_Ofertas_En_TPV.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Ofertas_En_TPV.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Aplicar_Ofertas_En_TPV", True))
        Me.Aplicar_Ofertas_En_TPV.Location = New System.Drawing.Point(454, 223)
        Me.Aplicar_Ofertas_En_TPV.Name = "Aplicar_Ofertas_En_TPV"
        Me.Aplicar_Ofertas_En_TPV.Size = New System.Drawing.Size(209, 20)
        Me.Aplicar_Ofertas_En_TPV.TabIndex = 481
        Me.Aplicar_Ofertas_En_TPV.Text = "Aplicar Ofertas "
        '
        'PerfilBuscar
        '
        Me.PerfilBuscar.CausesValidation = False
        Me.PerfilBuscar.Cfg01_ControlEnlace = Nothing
        Me.PerfilBuscar.Cfg02_TablaSQL = Nothing
        Me.PerfilBuscar.Cfg03_ColumnasSQL = "*"
        Me.PerfilBuscar.Cfg04_WhereSQL = ""
        Me.PerfilBuscar.Cfg05_OrderBySQL = ""
        Me.PerfilBuscar.Cfg06_Enlazado_A_Clave = False
        Me.PerfilBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilBuscar.Location = New System.Drawing.Point(211, 347)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 21)
        Me.PerfilBuscar.TabIndex = 480
        Me.PerfilBuscar.TabStop = False
        Me.PerfilBuscar.Text = "..."
        Me.PerfilBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PerfilBuscar.UseVisualStyleBackColor = True
        '
        'LblPerfil
        '
        Me.LblPerfil.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPerfil.Cfg01_ControlEnlace = Nothing
        Me.LblPerfil.cfg02_TablaLectura = Nothing
        Me.LblPerfil.cfg03_ColumnaLectura = Nothing
        Me.LblPerfil.cfg04_ColumnaMostrar = Nothing
        Me.LblPerfil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerfil.Location = New System.Drawing.Point(252, 347)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(411, 21)
        Me.LblPerfil.TabIndex = 479
        Me.LblPerfil.UseMnemonic = False
        '
        'ArticleProfileLabel
        '
        Me.ArticleProfileLabel.AutoSize = True
        Me.ArticleProfileLabel.BackColor = System.Drawing.Color.Transparent
        Me.ArticleProfileLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleProfileLabel.Location = New System.Drawing.Point(37, 350)
        Me.ArticleProfileLabel.Name = "Num_Perfil_DepArtLabel"
        Me.ArticleProfileLabel.Size = New System.Drawing.Size(91, 15)
        Me.ArticleProfileLabel.TabIndex = 477
        Me.ArticleProfileLabel.Text = "Perfil Artículos"
        '
        'ArticleProfileNumber
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Appearance14.FontData.BoldAsString = "False"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 8.0!
        Me.ArticleProfileNumber.Appearance = Appearance14
        Me.ArticleProfileNumber.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Perfil_Plus", True))
        Me.ArticleProfileNumber.Location = New System.Drawing.Point(156, 347)
        Me.ArticleProfileNumber.Name = "Num_Perfil_DepArt"
        Me.ArticleProfileNumber.Size = New System.Drawing.Size(49, 21)
        Me.ArticleProfileNumber.TabIndex = 478
        Me.ArticleProfileNumber.Value = Nothing
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(37, 256)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 15)
        Me.Label29.TabIndex = 475
        Me.Label29.Text = "Código Cliente Alternativo"
        '
        'CodigoAlternativoCliente
        '
        Me.CodigoAlternativoCliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "CodigoAlternativoCliente", True))
        Me.CodigoAlternativoCliente.Location = New System.Drawing.Point(204, 253)
        Me.CodigoAlternativoCliente.Name = "CodigoAlternativoCliente"
        Me.CodigoAlternativoCliente.Size = New System.Drawing.Size(459, 22)
        Me.CodigoAlternativoCliente.TabIndex = 476
        '
        'Numero_Identificacion_Local_TarjetasPrepago
        '
        Me.Numero_Identificacion_Local_TarjetasPrepago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Numero_Identificacion_Local_TarjetasPrepago", True))
        Me.Numero_Identificacion_Local_TarjetasPrepago.Location = New System.Drawing.Point(333, 223)
        Me.Numero_Identificacion_Local_TarjetasPrepago.Name = "Numero_Identificacion_Local_TarjetasPrepago"
        Me.Numero_Identificacion_Local_TarjetasPrepago.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local_TarjetasPrepago.TabIndex = 474
        '
        'PrepaidCardIdLabel
        '
        Me.PrepaidCardIdLabel.AutoSize = True
        Me.PrepaidCardIdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrepaidCardIdLabel.Location = New System.Drawing.Point(38, 226)
        Me.PrepaidCardIdLabel.Name = "LblNumero_Identificacion_Local"
        Me.PrepaidCardIdLabel.Size = New System.Drawing.Size(290, 15)
        Me.PrepaidCardIdLabel.TabIndex = 473
        Me.PrepaidCardIdLabel.Text = "Número de Identificación Local -Tarjetas Prepago-"
        '
        'ClearCodeButton
        '
        Me.ClearCodeButton.Location = New System.Drawing.Point(439, 192)
        Me.ClearCodeButton.Name = "BorrarPulsera"
        Me.ClearCodeButton.Size = New System.Drawing.Size(100, 21)
        Me.ClearCodeButton.TabIndex = 472
        Me.ClearCodeButton.Text = "Borrar Código"
        Me.ClearCodeButton.UseVisualStyleBackColor = True
        '
        'ReadCodeButton
        '
        Me.ReadCodeButton.Location = New System.Drawing.Point(333, 192)
        Me.ReadCodeButton.Name = "LeerPulsera"
        Me.ReadCodeButton.Size = New System.Drawing.Size(100, 21)
        Me.ReadCodeButton.TabIndex = 471
        Me.ReadCodeButton.Text = "Leer Código"
        Me.ReadCodeButton.UseVisualStyleBackColor = True
        '
        'ProximityBraceletCode
        '
        Me.ProximityBraceletCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProximityBraceletCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProximityBraceletCode.Cfg01_ControlEnlace = Nothing
        Me.ProximityBraceletCode.cfg02_TablaLectura = Nothing
        Me.ProximityBraceletCode.cfg03_ColumnaLectura = Nothing
        Me.ProximityBraceletCode.cfg04_ColumnaMostrar = Nothing
        Me.ProximityBraceletCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientBindingSource, "Codigo_Pulsera", True))
        Me.ProximityBraceletCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProximityBraceletCode.Location = New System.Drawing.Point(204, 192)
        Me.ProximityBraceletCode.Name = "Codigo_PulserazLabelAsociado"
        Me.ProximityBraceletCode.Size = New System.Drawing.Size(112, 21)
        Me.ProximityBraceletCode.TabIndex = 470
        Me.ProximityBraceletCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProximityBraceletCode.UseMnemonic = False
        '
        'ProximityBraceletLabel
        '
        Me.ProximityBraceletLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProximityBraceletLabel.Location = New System.Drawing.Point(37, 192)
        Me.ProximityBraceletLabel.Name = "LblCodigo_Pulsera"
        Me.ProximityBraceletLabel.Size = New System.Drawing.Size(169, 21)
        Me.ProximityBraceletLabel.TabIndex = 469
        Me.ProximityBraceletLabel.Text = "Código Pulsera Proximidad"
        Me.ProximityBraceletLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(443, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 468
        Me.Label1.Text = "Cuenta Contable"
        '
        'Cuenta_PGC
        '
        Me.Cuenta_PGC.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Cuenta_PGC", True))
        Me.Cuenta_PGC.Location = New System.Drawing.Point(557, 56)
        Me.Cuenta_PGC.Name = "Cuenta_PGC"
        Me.Cuenta_PGC.Size = New System.Drawing.Size(106, 22)
        Me.Cuenta_PGC.TabIndex = 467
        '
        'Enviar_Email_Publicidad
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Enviar_Email_Publicidad.Appearance = Appearance1
        Me.Enviar_Email_Publicidad.BackColor = System.Drawing.Color.Transparent
        Me.Enviar_Email_Publicidad.BitAsociado = 0
        Me.Enviar_Email_Publicidad.BloquearEdicion = False
        Me.Enviar_Email_Publicidad.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enviar_Email_Publicidad.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Enviar_Email_Publicidad", True))
        Me.Enviar_Email_Publicidad.Location = New System.Drawing.Point(40, 112)
        Me.Enviar_Email_Publicidad.Name = "Enviar_Email_Publicidad"
        Me.Enviar_Email_Publicidad.Size = New System.Drawing.Size(320, 20)
        Me.Enviar_Email_Publicidad.TabIndex = 466
        Me.Enviar_Email_Publicidad.Text = "Enviar Publicidad por E-Mail y SMS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 465
        Me.Label2.Text = "Tipo de Cliente"
        '
        'ClientTypeLabel
        '
        Me.ClientTypeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientTypeLabel.Cfg01_ControlEnlace = Nothing
        Me.ClientTypeLabel.cfg02_TablaLectura = Nothing
        Me.ClientTypeLabel.cfg03_ColumnaLectura = Nothing
        Me.ClientTypeLabel.cfg04_ColumnaMostrar = Nothing
        Me.ClientTypeLabel.Location = New System.Drawing.Point(303, 158)
        Me.ClientTypeLabel.Name = "ZlblTipoCliente"
        Me.ClientTypeLabel.Size = New System.Drawing.Size(360, 22)
        Me.ClientTypeLabel.TabIndex = 464
        Me.ClientTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClientTypeLabel.UseMnemonic = False
        '
        'ClientTypeMaintButton
        '
        Me.ClientTypeMaintButton.CausesValidation = False
        Me.ClientTypeMaintButton.Cfg01_ControlEnlace = Nothing
        Me.ClientTypeMaintButton.Cfg02_FormMto = Nothing
        Me.ClientTypeMaintButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientTypeMaintButton.Location = New System.Drawing.Point(262, 158)
        Me.ClientTypeMaintButton.Name = "MtoTipoCliente"
        Me.ClientTypeMaintButton.Size = New System.Drawing.Size(35, 22)
        Me.ClientTypeMaintButton.TabIndex = 463
        Me.ClientTypeMaintButton.TabStop = False
        Me.ClientTypeMaintButton.Text = ">>"
        Me.ClientTypeMaintButton.UseVisualStyleBackColor = True
        '
        'ClientTypeSearchButton
        '
        Me.ClientTypeSearchButton.CausesValidation = False
        Me.ClientTypeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClientTypeSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClientTypeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClientTypeSearchButton.Cfg04_WhereSQL = ""
        Me.ClientTypeSearchButton.Cfg05_OrderBySQL = ""
        Me.ClientTypeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClientTypeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientTypeSearchButton.Location = New System.Drawing.Point(221, 158)
        Me.ClientTypeSearchButton.Name = "TipoClienteBuscar"
        Me.ClientTypeSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.ClientTypeSearchButton.TabIndex = 462
        Me.ClientTypeSearchButton.TabStop = False
        Me.ClientTypeSearchButton.Text = "..."
        Me.ClientTypeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClientTypeSearchButton.UseVisualStyleBackColor = True
        '
        'Fecha_AltaLabel
        '
        Me.Fecha_AltaLabel.AutoSize = True
        Me.Fecha_AltaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AltaLabel.Location = New System.Drawing.Point(443, 88)
        Me.Fecha_AltaLabel.Name = "Fecha_AltaLabel"
        Me.Fecha_AltaLabel.Size = New System.Drawing.Size(66, 15)
        Me.Fecha_AltaLabel.TabIndex = 459
        Me.Fecha_AltaLabel.Text = "Fecha Alta"
        '
        'Fecha_Alta
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorDisabled = System.Drawing.Color.White
        Me.Fecha_Alta.Appearance = Appearance9
        Me.Fecha_Alta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Fecha_Alta", True))
        Me.Fecha_Alta.DataFilter = FiltroGridFecha3
        Me.Fecha_Alta.Location = New System.Drawing.Point(557, 84)
        Me.Fecha_Alta.Name = "Fecha_Alta"
        Me.Fecha_Alta.Size = New System.Drawing.Size(106, 22)
        Me.Fecha_Alta.TabIndex = 460
        '
        'Cliente_Habitual
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.Cliente_Habitual.Appearance = Appearance10
        Me.Cliente_Habitual.BackColor = System.Drawing.Color.Transparent
        Me.Cliente_Habitual.BitAsociado = 0
        Me.Cliente_Habitual.BloquearEdicion = False
        Me.Cliente_Habitual.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cliente_Habitual.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Cliente_Habitual", True))
        Me.Cliente_Habitual.Location = New System.Drawing.Point(446, 140)
        Me.Cliente_Habitual.Name = "Cliente_Habitual"
        Me.Cliente_Habitual.Size = New System.Drawing.Size(217, 15)
        Me.Cliente_Habitual.TabIndex = 456
        Me.Cliente_Habitual.Text = "Cliente Habitual"
        '
        'Aplicar_Tarifa_En_Venta
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Aplicar_Tarifa_En_Venta.Appearance = Appearance12
        Me.Aplicar_Tarifa_En_Venta.BackColor = System.Drawing.Color.Transparent
        Me.Aplicar_Tarifa_En_Venta.BitAsociado = 0
        Me.Aplicar_Tarifa_En_Venta.BloquearEdicion = False
        Me.Aplicar_Tarifa_En_Venta.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Aplicar_Tarifa_En_Venta.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientBindingSource, "Aplicar_Tarifa_En_Venta", True))
        Me.Aplicar_Tarifa_En_Venta.Location = New System.Drawing.Point(40, 86)
        Me.Aplicar_Tarifa_En_Venta.Name = "Aplicar_Tarifa_En_Venta"
        Me.Aplicar_Tarifa_En_Venta.Size = New System.Drawing.Size(320, 20)
        Me.Aplicar_Tarifa_En_Venta.TabIndex = 455
        Me.Aplicar_Tarifa_En_Venta.Text = "Aplicar esta tarifa en tickets  del TPV"
        '
        'LblTipo_Precio
        '
        Me.LblTipo_Precio.AutoSize = True
        Me.LblTipo_Precio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipo_Precio.Location = New System.Drawing.Point(37, 60)
        Me.LblTipo_Precio.Name = "LblTipo_Precio"
        Me.LblTipo_Precio.Size = New System.Drawing.Size(100, 15)
        Me.LblTipo_Precio.TabIndex = 453
        Me.LblTipo_Precio.Text = "Tipo Precio (1-5)"
        '
        'Tipo_Precio
        '
        Me.Tipo_Precio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Tipo_Precio", True))
        Me.Tipo_Precio.Location = New System.Drawing.Point(156, 56)
        Me.Tipo_Precio.Name = "Tipo_Precio"
        Me.Tipo_Precio.Size = New System.Drawing.Size(39, 22)
        Me.Tipo_Precio.TabIndex = 454
        Me.Tipo_Precio.Value = Nothing
        '
        'LblDescuento
        '
        Me.LblDescuento.AutoSize = True
        Me.LblDescuento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescuento.Location = New System.Drawing.Point(250, 60)
        Me.LblDescuento.Name = "LblDescuento"
        Me.LblDescuento.Size = New System.Drawing.Size(41, 15)
        Me.LblDescuento.TabIndex = 451
        Me.LblDescuento.Text = "% Dto."
        '
        'Descuento
        '
        Me.Descuento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Descuento", True))
        Me.Descuento.Location = New System.Drawing.Point(303, 56)
        Me.Descuento.Name = "Descuento"
        Me.Descuento.Size = New System.Drawing.Size(57, 22)
        Me.Descuento.TabIndex = 452
        Me.Descuento.Value = Nothing
        '
        'LblObservaciones
        '
        Me.LblObservaciones.AutoSize = True
        Me.LblObservaciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblObservaciones.Location = New System.Drawing.Point(37, 287)
        Me.LblObservaciones.Name = "LblObservaciones"
        Me.LblObservaciones.Size = New System.Drawing.Size(93, 15)
        Me.LblObservaciones.TabIndex = 449
        Me.LblObservaciones.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(156, 286)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.Size = New System.Drawing.Size(507, 51)
        Me.Observaciones.TabIndex = 450
        '
        'FidelityTabPage
        '
        Me.FidelityTabPage.Controls.Add(Me.GroupBox4)
        Me.FidelityTabPage.Location = New System.Drawing.Point(1, 23)
        Me.FidelityTabPage.Name = "UltraTabPageControl4"
        Me.FidelityTabPage.Size = New System.Drawing.Size(913, 516)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.LastPointsMovementDate)
        Me.GroupBox4.Controls.Add(Me.TotalPointsValue)
        Me.GroupBox4.Controls.Add(Me.LastMovementDateLabel)
        Me.GroupBox4.Controls.Add(Me.TotalPointsLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(91, 90)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(700, 331)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'LastPointsMovementDate
        '
        Me.LastPointsMovementDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LastPointsMovementDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastPointsMovementDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastPointsMovementDate.Location = New System.Drawing.Point(358, 186)
        Me.LastPointsMovementDate.Name = "Ult_Fecha_Mov_Puntos"
        Me.LastPointsMovementDate.Size = New System.Drawing.Size(100, 23)
        Me.LastPointsMovementDate.TabIndex = 2
        Me.LastPointsMovementDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastPointsMovementDate.Value = Nothing
        Me.LastPointsMovementDate.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'TotalPointsValue
        '
        Me.TotalPointsValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPointsValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPointsValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPointsValue.Location = New System.Drawing.Point(358, 134)
        Me.TotalPointsValue.Name = "Total_Puntos"
        Me.TotalPointsValue.Size = New System.Drawing.Size(100, 23)
        Me.TotalPointsValue.TabIndex = 4
        Me.TotalPointsValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPointsValue.Value = Nothing
        Me.TotalPointsValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalPointsValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'LastMovementDateLabel
        '
        Me.LastMovementDateLabel.AutoSize = True
        Me.LastMovementDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastMovementDateLabel.Location = New System.Drawing.Point(203, 190)
        Me.LastMovementDateLabel.Name = "Fecha_Ult_MovimientoLabel"
        Me.LastMovementDateLabel.Size = New System.Drawing.Size(130, 15)
        Me.LastMovementDateLabel.TabIndex = 2
        Me.LastMovementDateLabel.Text = "Últ. Fecha Movimiento"
        '
        'TotalPointsLabel
        '
        Me.TotalPointsLabel.AutoSize = True
        Me.TotalPointsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPointsLabel.Location = New System.Drawing.Point(203, 138)
        Me.TotalPointsLabel.Name = "Total_PuntosLabel"
        Me.TotalPointsLabel.Size = New System.Drawing.Size(77, 15)
        Me.TotalPointsLabel.TabIndex = 0
        Me.TotalPointsLabel.Text = "Total Puntos"
        '
        'MainTabs
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance15
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance5
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance8
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Controls.Add(Me.FidelityTabPage)
        Me.MainTabs.Controls.Add(Me.SecondaryTabPage)
        Me.MainTabs.Location = New System.Drawing.Point(17, 42)
        Me.MainTabs.Name = "Pestanya"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(917, 542)
        Me.MainTabs.TabIndex = 31
        UltraTab3.TabPage = Me.UltraTabPageControl1
        UltraTab3.Text = "Datos Generales"
        UltraTab2.TabPage = Me.SecondaryTabPage
        UltraTab2.Text = "Datos Generales 2"
        UltraTab1.TabPage = Me.FidelityTabPage
        UltraTab1.Text = "Fidelización y Puntos"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3, UltraTab2, UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(913, 516)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerifyFiscalDataButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 593)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(940, 25)
        Me.BottomToolStrip.TabIndex = 33
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'VerifyFiscalDataButton
        '
        Me.VerifyFiscalDataButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerifyFiscalDataButton.Name = "BtnVerificar"
        Me.VerifyFiscalDataButton.Size = New System.Drawing.Size(206, 22)
        Me.VerifyFiscalDataButton.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(25, 435)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(653, 15)
        Me.Label8.TabIndex = 465
        Me.Label8.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" & _
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(25, 455)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 466
        '
        'TradeAccountForm
        '
        Me.ClientSize = New System.Drawing.Size(940, 618)
        Me.Name = "FormClientesComercio"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion2, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.SecondaryTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Tipo_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Nacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_CaducidadTarjeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo_Cliente_Inactivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleProfileNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodigoAlternativoCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local_TarjetasPrepago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cuenta_PGC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fecha_Alta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Precio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FidelityTabPage.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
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
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientDataSet As CapaDatos.DsClientes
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
    Friend WithEvents FidelityTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TotalPointsValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LastPointsMovementDate As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Direccion2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LastMovementDateLabel As System.Windows.Forms.Label
    Friend WithEvents TotalPointsLabel As System.Windows.Forms.Label
    Friend WithEvents lblAvisoNIF As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents NoEnviar_Documentacion_Email As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents SecondaryTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CodigoAlternativoCliente As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Numero_Identificacion_Local_TarjetasPrepago As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PrepaidCardIdLabel As System.Windows.Forms.Label
    Friend WithEvents ClearCodeButton As System.Windows.Forms.Button
    Friend WithEvents ReadCodeButton As System.Windows.Forms.Button
    Friend WithEvents ProximityBraceletCode As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ProximityBraceletLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cuenta_PGC As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Enviar_Email_Publicidad As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClientTypeLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ClientTypeMaintButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents ClientTypeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Fecha_AltaLabel As System.Windows.Forms.Label
    Friend WithEvents Fecha_Alta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Cliente_Habitual As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_Tarifa_En_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblTipo_Precio As System.Windows.Forms.Label
    Friend WithEvents Tipo_Precio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescuento As System.Windows.Forms.Label
    Friend WithEvents Descuento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblObservaciones As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Fecha_CaducidadTarjeta As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Motivo_Cliente_Inactivo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Cliente_Inactivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Aplicar_Ofertas_En_TPV As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PerfilBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblPerfil As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ArticleProfileLabel As System.Windows.Forms.Label
    Friend WithEvents ArticleProfileNumber As CapaUtil.TellaNoEditorNumerico
    Private WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pais As CapaUtil.TellaNoEditorTexto
    Private WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Fecha_Nacimiento As CapaUtil.TellaNoEditorFecha
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents VerifyFiscalDataButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tipo_Cliente As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto
End Class
