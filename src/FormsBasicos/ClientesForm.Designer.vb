<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientesForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientesForm))
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab87 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab88 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab89 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CodigoPaisResidencia_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientesDataSet = New CapaDatos.DsClientesSDO()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TipoDocumento_Cliente = New CapaUtil.TellaNoEditorCombo()
        Me.Enviar_Documentacion_Email = New CapaUtil.TellaNoEditorCheck()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Nota_Ultimo_Pedido4 = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido3 = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido2 = New CapaUtil.TellaNoEditorTexto()
        Me.Nota_Ultimo_Pedido1 = New CapaUtil.TellaNoEditorTexto()
        Me.CopiarDatos = New System.Windows.Forms.Button()
        Me.BuscarCodigoPostalEnvio = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoCodigoPostalEnvio = New CapaUtil.TellaNoBotonMto()
        Me.BuscarCalleEnvio = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoCalleEnvio = New CapaUtil.TellaNoBotonMto()
        Me.UltimasNotasLabel = New System.Windows.Forms.Label()
        Me.TelMovilEnvioLabel = New System.Windows.Forms.Label()
        Me.Tel_Movil_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.TelFijoEnvioLabel = New System.Windows.Forms.Label()
        Me.Tel_Fijo_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionEnvioLabel = New System.Windows.Forms.Label()
        Me.Poblacion_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoPostalEnvioLabel = New System.Windows.Forms.Label()
        Me.Codigo_Postal_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.ZonaEnvio = New CapaUtil.TellaNoLabelAsociado()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumeroEnvioLabel = New System.Windows.Forms.Label()
        Me.Numero_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.DireccionEnvioLabel = New System.Windows.Forms.Label()
        Me.Direccion_Envio = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoCalleEnvioLabel = New System.Windows.Forms.Label()
        Me.Codigo_Calle_Envio = New CapaUtil.TellaNoEditorNumerico()
        Me.ZonaCliente = New CapaUtil.TellaNoLabelAsociado()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BuscarCodigoPostal = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoCodigoPostal = New CapaUtil.TellaNoBotonMto()
        Me.BuscarCalle = New CapaUtil.TellaNoBotonBuscador()
        Me.BuscarCodigo = New CapaUtil.TellaNoBotonBuscador()
        Me.MtoCalle1 = New CapaUtil.TellaNoBotonMto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.CodigoLabel = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.NifLabel = New System.Windows.Forms.Label()
        Me.NombreLabel = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Calle = New CapaUtil.TellaNoEditorNumerico()
        Me.TelMovilLabel = New System.Windows.Forms.Label()
        Me.Codigo_CalleLabel = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.TelFijoLabel = New System.Windows.Forms.Label()
        Me.DireccionLabel = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.Numero = New CapaUtil.TellaNoEditorTexto()
        Me.PoblacionLabel = New System.Windows.Forms.Label()
        Me.NumeroLabel = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoPostalLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.UltFechaMovPuntos = New CapaUtil.TellaNoLabelFormat()
        Me.TotalPuntos = New CapaUtil.TellaNoLabelFormat()
        Me.FechaUltMovimientoLabel = New System.Windows.Forms.Label()
        Me.TotalPuntosLabel = New System.Windows.Forms.Label()
        Me.VariosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PerfilBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPerfil = New CapaUtil.TellaNoLabelAsociado()
        Me.NumPerfilDepArtLabel = New System.Windows.Forms.Label()
        Me.NumPerfilDepArt = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.ClienteTabs = New CapaUtil.TellaNoPestanya()
        Me.BarraHerramientas = New CapaUtil.TellaNoToolStrip()
        Me.CopiarDatosEnvioItem = New System.Windows.Forms.ToolStripButton()
        Me.VerificarDatosItem = New System.Windows.Forms.ToolStripButton()
        Me.BorrarCodigoButton = New System.Windows.Forms.Button()
        Me.LeerCodigoButton = New System.Windows.Forms.Button()
        Me.CodigoPulseraLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.LblCodigoPulsera = New System.Windows.Forms.Label()
        Me.NotasLabel = New System.Windows.Forms.Label()
        Me.Notas = New CapaUtil.TellaNoEditorTexto()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Nombre_Fiscal_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Nota_Ultimo_Pedido4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nota_Ultimo_Pedido1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Calle_Envio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Calle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.VariosTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumPerfilDepArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClienteTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClienteTabs.SuspendLayout()
        Me.BarraHerramientas.SuspendLayout()
        CType(Me.Notas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BarraHerramientas)
        Me.PanelPpal.Controls.Add(Me.ClienteTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(930, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.ClienteTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BarraHerramientas, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(913, 610)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Nombre_Fiscal_Largo)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.CodigoPaisResidencia_Cliente)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TipoDocumento_Cliente)
        Me.GroupBox1.Controls.Add(Me.Enviar_Documentacion_Email)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ZonaCliente)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BuscarCodigoPostal)
        Me.GroupBox1.Controls.Add(Me.MtoCodigoPostal)
        Me.GroupBox1.Controls.Add(Me.BuscarCalle)
        Me.GroupBox1.Controls.Add(Me.BuscarCodigo)
        Me.GroupBox1.Controls.Add(Me.MtoCalle1)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.NifLabel)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.Codigo_Calle)
        Me.GroupBox1.Controls.Add(Me.TelMovilLabel)
        Me.GroupBox1.Controls.Add(Me.Codigo_CalleLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.TelFijoLabel)
        Me.GroupBox1.Controls.Add(Me.DireccionLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Numero)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Controls.Add(Me.NumeroLabel)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.CodigoPostalLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(901, 602)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(31, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 15)
        Me.Label7.TabIndex = 450
        Me.Label7.Text = "País Residencia"
        '
        'CodigoPaisResidencia_Cliente
        '
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColorDisabled = System.Drawing.Color.White
        Appearance29.FontData.BoldAsString = "False"
        Me.CodigoPaisResidencia_Cliente.Appearance = Appearance29
        Me.CodigoPaisResidencia_Cliente.AutoSize = False
        Me.CodigoPaisResidencia_Cliente.BackColor = System.Drawing.Color.White
        Me.CodigoPaisResidencia_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "CodigoPaisResidencia_Cliente", True))
        Me.CodigoPaisResidencia_Cliente.Location = New System.Drawing.Point(134, 146)
        Me.CodigoPaisResidencia_Cliente.Name = "CodigoPaisResidencia_Cliente"
        Me.CodigoPaisResidencia_Cliente.Size = New System.Drawing.Size(169, 21)
        Me.CodigoPaisResidencia_Cliente.TabIndex = 449
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes_SDO"
        Me.ClientesBindingSource.DataSource = Me.ClientesDataSet
        '
        'ClientesDataSet
        '
        Me.ClientesDataSet.DataSetName = "DsClientesSDO"
        Me.ClientesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(30, 176)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 15)
        Me.Label20.TabIndex = 444
        Me.Label20.Text = "Tipo Documento"
        '
        'TipoDocumento_Cliente
        '
        Appearance30.BackColor = System.Drawing.Color.White
        Appearance30.BackColorDisabled = System.Drawing.Color.White
        Appearance30.FontData.BoldAsString = "False"
        Me.TipoDocumento_Cliente.Appearance = Appearance30
        Me.TipoDocumento_Cliente.AutoSize = False
        Me.TipoDocumento_Cliente.BackColor = System.Drawing.Color.White
        Me.TipoDocumento_Cliente.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "TipoDocumento_Cliente", True))
        Me.TipoDocumento_Cliente.Location = New System.Drawing.Point(134, 173)
        Me.TipoDocumento_Cliente.Name = "TipoDocumento_Cliente"
        Me.TipoDocumento_Cliente.Size = New System.Drawing.Size(169, 21)
        Me.TipoDocumento_Cliente.TabIndex = 443
        '
        'Enviar_Documentacion_Email
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 9.0!
        Me.Enviar_Documentacion_Email.Appearance = Appearance31
        Me.Enviar_Documentacion_Email.BackColor = System.Drawing.Color.Transparent
        Me.Enviar_Documentacion_Email.BitAsociado = 0
        Me.Enviar_Documentacion_Email.BloquearEdicion = False
        Me.Enviar_Documentacion_Email.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Enviar_Documentacion_Email.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ClientesBindingSource, "Enviar_Documentacion_Email", True))
        Me.Enviar_Documentacion_Email.Location = New System.Drawing.Point(396, 146)
        Me.Enviar_Documentacion_Email.Name = "Enviar_Documentacion_Email"
        Me.Enviar_Documentacion_Email.Size = New System.Drawing.Size(316, 16)
        Me.Enviar_Documentacion_Email.TabIndex = 434
        Me.Enviar_Documentacion_Email.Text = "Enviar Documentación por E-mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(134, 200)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(578, 22)
        Me.E_Mail.TabIndex = 433
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 432
        Me.Label4.Text = "E-Mail"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Maroon
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(11, 561)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(876, 33)
        Me.Label3.TabIndex = 431
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Nota_Ultimo_Pedido4)
        Me.GroupBox2.Controls.Add(Me.Nota_Ultimo_Pedido3)
        Me.GroupBox2.Controls.Add(Me.Nota_Ultimo_Pedido2)
        Me.GroupBox2.Controls.Add(Me.Nota_Ultimo_Pedido1)
        Me.GroupBox2.Controls.Add(Me.CopiarDatos)
        Me.GroupBox2.Controls.Add(Me.BuscarCodigoPostalEnvio)
        Me.GroupBox2.Controls.Add(Me.MtoCodigoPostalEnvio)
        Me.GroupBox2.Controls.Add(Me.BuscarCalleEnvio)
        Me.GroupBox2.Controls.Add(Me.MtoCalleEnvio)
        Me.GroupBox2.Controls.Add(Me.UltimasNotasLabel)
        Me.GroupBox2.Controls.Add(Me.TelMovilEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Tel_Movil_Envio)
        Me.GroupBox2.Controls.Add(Me.TelFijoEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Tel_Fijo_Envio)
        Me.GroupBox2.Controls.Add(Me.PoblacionEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Poblacion_Envio)
        Me.GroupBox2.Controls.Add(Me.CodigoPostalEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Codigo_Postal_Envio)
        Me.GroupBox2.Controls.Add(Me.ZonaEnvio)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NumeroEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Numero_Envio)
        Me.GroupBox2.Controls.Add(Me.DireccionEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Direccion_Envio)
        Me.GroupBox2.Controls.Add(Me.CodigoCalleEnvioLabel)
        Me.GroupBox2.Controls.Add(Me.Codigo_Calle_Envio)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 312)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(876, 246)
        Me.GroupBox2.TabIndex = 409
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos Envío"
        '
        'Nota_Ultimo_Pedido4
        '
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.BackColorDisabled = System.Drawing.Color.White
        Appearance32.FontData.BoldAsString = "False"
        Appearance32.FontData.SizeInPoints = 8.0!
        Me.Nota_Ultimo_Pedido4.Appearance = Appearance32
        Me.Nota_Ultimo_Pedido4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nota_Ultimo_Pedido4", True))
        Me.Nota_Ultimo_Pedido4.Location = New System.Drawing.Point(123, 210)
        Me.Nota_Ultimo_Pedido4.Name = "Nota_Ultimo_Pedido4"
        Me.Nota_Ultimo_Pedido4.Size = New System.Drawing.Size(387, 21)
        Me.Nota_Ultimo_Pedido4.TabIndex = 428
        '
        'Nota_Ultimo_Pedido3
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.BackColorDisabled = System.Drawing.Color.White
        Appearance33.FontData.BoldAsString = "False"
        Appearance33.FontData.SizeInPoints = 8.0!
        Me.Nota_Ultimo_Pedido3.Appearance = Appearance33
        Me.Nota_Ultimo_Pedido3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nota_Ultimo_Pedido3", True))
        Me.Nota_Ultimo_Pedido3.Location = New System.Drawing.Point(123, 185)
        Me.Nota_Ultimo_Pedido3.Name = "Nota_Ultimo_Pedido3"
        Me.Nota_Ultimo_Pedido3.Size = New System.Drawing.Size(387, 21)
        Me.Nota_Ultimo_Pedido3.TabIndex = 427
        '
        'Nota_Ultimo_Pedido2
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColorDisabled = System.Drawing.Color.White
        Appearance34.FontData.BoldAsString = "False"
        Appearance34.FontData.SizeInPoints = 8.0!
        Me.Nota_Ultimo_Pedido2.Appearance = Appearance34
        Me.Nota_Ultimo_Pedido2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nota_Ultimo_Pedido2", True))
        Me.Nota_Ultimo_Pedido2.Location = New System.Drawing.Point(123, 160)
        Me.Nota_Ultimo_Pedido2.Name = "Nota_Ultimo_Pedido2"
        Me.Nota_Ultimo_Pedido2.Size = New System.Drawing.Size(387, 21)
        Me.Nota_Ultimo_Pedido2.TabIndex = 426
        '
        'Nota_Ultimo_Pedido1
        '
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorDisabled = System.Drawing.Color.White
        Appearance35.FontData.BoldAsString = "False"
        Appearance35.FontData.SizeInPoints = 8.0!
        Me.Nota_Ultimo_Pedido1.Appearance = Appearance35
        Me.Nota_Ultimo_Pedido1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nota_Ultimo_Pedido1", True))
        Me.Nota_Ultimo_Pedido1.Location = New System.Drawing.Point(123, 135)
        Me.Nota_Ultimo_Pedido1.Name = "Nota_Ultimo_Pedido1"
        Me.Nota_Ultimo_Pedido1.Size = New System.Drawing.Size(387, 21)
        Me.Nota_Ultimo_Pedido1.TabIndex = 425
        '
        'CopiarDatos
        '
        Me.CopiarDatos.Location = New System.Drawing.Point(528, 182)
        Me.CopiarDatos.Name = "CopiarDatos"
        Me.CopiarDatos.Size = New System.Drawing.Size(174, 49)
        Me.CopiarDatos.TabIndex = 424
        Me.CopiarDatos.Text = "Copiar Datos Para Envíos"
        Me.CopiarDatos.UseVisualStyleBackColor = True
        '
        'BuscarCodigoPostalEnvio
        '
        Me.BuscarCodigoPostalEnvio.CausesValidation = False
        Me.BuscarCodigoPostalEnvio.Cfg01_ControlEnlace = Nothing
        Me.BuscarCodigoPostalEnvio.Cfg02_TablaSQL = Nothing
        Me.BuscarCodigoPostalEnvio.Cfg03_ColumnasSQL = "*"
        Me.BuscarCodigoPostalEnvio.Cfg04_WhereSQL = ""
        Me.BuscarCodigoPostalEnvio.Cfg05_OrderBySQL = ""
        Me.BuscarCodigoPostalEnvio.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCodigoPostalEnvio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCodigoPostalEnvio.Location = New System.Drawing.Point(216, 79)
        Me.BuscarCodigoPostalEnvio.Name = "BuscarCP2"
        Me.BuscarCodigoPostalEnvio.Size = New System.Drawing.Size(35, 21)
        Me.BuscarCodigoPostalEnvio.TabIndex = 423
        Me.BuscarCodigoPostalEnvio.TabStop = False
        Me.BuscarCodigoPostalEnvio.Text = "..."
        Me.BuscarCodigoPostalEnvio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCodigoPostalEnvio.UseVisualStyleBackColor = True
        '
        'MtoCodigoPostalEnvio
        '
        Me.MtoCodigoPostalEnvio.CausesValidation = False
        Me.MtoCodigoPostalEnvio.Cfg01_ControlEnlace = Nothing
        Me.MtoCodigoPostalEnvio.Cfg02_FormMto = Nothing
        Me.MtoCodigoPostalEnvio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoCodigoPostalEnvio.Location = New System.Drawing.Point(257, 79)
        Me.MtoCodigoPostalEnvio.Name = "MtoCP2"
        Me.MtoCodigoPostalEnvio.Size = New System.Drawing.Size(35, 21)
        Me.MtoCodigoPostalEnvio.TabIndex = 422
        Me.MtoCodigoPostalEnvio.TabStop = False
        Me.MtoCodigoPostalEnvio.Text = ">>"
        Me.MtoCodigoPostalEnvio.UseVisualStyleBackColor = True
        '
        'BuscarCalleEnvio
        '
        Me.BuscarCalleEnvio.CausesValidation = False
        Me.BuscarCalleEnvio.Cfg01_ControlEnlace = Nothing
        Me.BuscarCalleEnvio.Cfg02_TablaSQL = Nothing
        Me.BuscarCalleEnvio.Cfg03_ColumnasSQL = "*"
        Me.BuscarCalleEnvio.Cfg04_WhereSQL = ""
        Me.BuscarCalleEnvio.Cfg05_OrderBySQL = ""
        Me.BuscarCalleEnvio.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCalleEnvio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCalleEnvio.Location = New System.Drawing.Point(216, 25)
        Me.BuscarCalleEnvio.Name = "BuscarCalle2"
        Me.BuscarCalleEnvio.Size = New System.Drawing.Size(35, 21)
        Me.BuscarCalleEnvio.TabIndex = 421
        Me.BuscarCalleEnvio.TabStop = False
        Me.BuscarCalleEnvio.Text = "..."
        Me.BuscarCalleEnvio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCalleEnvio.UseVisualStyleBackColor = True
        '
        'MtoCalleEnvio
        '
        Me.MtoCalleEnvio.CausesValidation = False
        Me.MtoCalleEnvio.Cfg01_ControlEnlace = Nothing
        Me.MtoCalleEnvio.Cfg02_FormMto = Nothing
        Me.MtoCalleEnvio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoCalleEnvio.Location = New System.Drawing.Point(257, 25)
        Me.MtoCalleEnvio.Name = "MtoCalle2"
        Me.MtoCalleEnvio.Size = New System.Drawing.Size(35, 21)
        Me.MtoCalleEnvio.TabIndex = 420
        Me.MtoCalleEnvio.TabStop = False
        Me.MtoCalleEnvio.Text = ">>"
        Me.MtoCalleEnvio.UseVisualStyleBackColor = True
        '
        'UltimasNotasLabel
        '
        Me.UltimasNotasLabel.AutoSize = True
        Me.UltimasNotasLabel.BackColor = System.Drawing.Color.Transparent
        Me.UltimasNotasLabel.Location = New System.Drawing.Point(20, 138)
        Me.UltimasNotasLabel.Name = "Notal_Ultimo_PedidoLabel"
        Me.UltimasNotasLabel.Size = New System.Drawing.Size(86, 15)
        Me.UltimasNotasLabel.TabIndex = 415
        Me.UltimasNotasLabel.Text = "Ultimas Notas"
        '
        'TelMovilEnvioLabel
        '
        Me.TelMovilEnvioLabel.AutoSize = True
        Me.TelMovilEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelMovilEnvioLabel.Location = New System.Drawing.Point(298, 110)
        Me.TelMovilEnvioLabel.Name = "Tel_Movil_EnvioLabel"
        Me.TelMovilEnvioLabel.Size = New System.Drawing.Size(58, 15)
        Me.TelMovilEnvioLabel.TabIndex = 413
        Me.TelMovilEnvioLabel.Text = "Tel. Móvil"
        '
        'Tel_Movil_Envio
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Appearance36.BackColorDisabled = System.Drawing.Color.White
        Appearance36.FontData.BoldAsString = "False"
        Appearance36.FontData.Name = "Microsoft Sans Serif"
        Appearance36.FontData.SizeInPoints = 8.0!
        Me.Tel_Movil_Envio.Appearance = Appearance36
        Me.Tel_Movil_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Movil_Envio", True))
        Me.Tel_Movil_Envio.Location = New System.Drawing.Point(382, 107)
        Me.Tel_Movil_Envio.Name = "Tel_Movil_Envio"
        Me.Tel_Movil_Envio.Size = New System.Drawing.Size(128, 21)
        Me.Tel_Movil_Envio.TabIndex = 414
        '
        'TelFijoEnvioLabel
        '
        Me.TelFijoEnvioLabel.AutoSize = True
        Me.TelFijoEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelFijoEnvioLabel.Location = New System.Drawing.Point(20, 110)
        Me.TelFijoEnvioLabel.Name = "Tel_Fijo_EnvioLabel"
        Me.TelFijoEnvioLabel.Size = New System.Drawing.Size(48, 15)
        Me.TelFijoEnvioLabel.TabIndex = 412
        Me.TelFijoEnvioLabel.Text = "Tel. Fijo"
        '
        'Tel_Fijo_Envio
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.BackColorDisabled = System.Drawing.Color.White
        Appearance37.FontData.BoldAsString = "False"
        Appearance37.FontData.Name = "Microsoft Sans Serif"
        Appearance37.FontData.SizeInPoints = 8.0!
        Me.Tel_Fijo_Envio.Appearance = Appearance37
        Me.Tel_Fijo_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Fijo_Envio", True))
        Me.Tel_Fijo_Envio.Location = New System.Drawing.Point(123, 107)
        Me.Tel_Fijo_Envio.Name = "Tel_Fijo_Envio"
        Me.Tel_Fijo_Envio.Size = New System.Drawing.Size(128, 21)
        Me.Tel_Fijo_Envio.TabIndex = 413
        '
        'PoblacionEnvioLabel
        '
        Me.PoblacionEnvioLabel.AutoSize = True
        Me.PoblacionEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.PoblacionEnvioLabel.Location = New System.Drawing.Point(298, 82)
        Me.PoblacionEnvioLabel.Name = "Poblacion_EnvioLabel"
        Me.PoblacionEnvioLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionEnvioLabel.TabIndex = 411
        Me.PoblacionEnvioLabel.Text = "Población"
        '
        'Poblacion_Envio
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Microsoft Sans Serif"
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.Poblacion_Envio.Appearance = Appearance1
        Me.Poblacion_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Poblacion_Envio", True))
        Me.Poblacion_Envio.Location = New System.Drawing.Point(382, 79)
        Me.Poblacion_Envio.Name = "Poblacion_Envio"
        Me.Poblacion_Envio.Size = New System.Drawing.Size(320, 21)
        Me.Poblacion_Envio.TabIndex = 412
        '
        'CodigoPostalEnvioLabel
        '
        Me.CodigoPostalEnvioLabel.AutoSize = True
        Me.CodigoPostalEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoPostalEnvioLabel.Location = New System.Drawing.Point(20, 82)
        Me.CodigoPostalEnvioLabel.Name = "Codigo_Postal_EnvioLabel"
        Me.CodigoPostalEnvioLabel.Size = New System.Drawing.Size(85, 15)
        Me.CodigoPostalEnvioLabel.TabIndex = 410
        Me.CodigoPostalEnvioLabel.Text = "Código Postal"
        '
        'Codigo_Postal_Envio
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.Name = "Microsoft Sans Serif"
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.Codigo_Postal_Envio.Appearance = Appearance2
        Me.Codigo_Postal_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo_Postal_Envio", True))
        Me.Codigo_Postal_Envio.Location = New System.Drawing.Point(123, 79)
        Me.Codigo_Postal_Envio.Name = "Codigo_Postal_Envio"
        Me.Codigo_Postal_Envio.Size = New System.Drawing.Size(87, 21)
        Me.Codigo_Postal_Envio.TabIndex = 411
        '
        'ZonaEnvio
        '
        Me.ZonaEnvio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZonaEnvio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZonaEnvio.Cfg01_ControlEnlace = Nothing
        Me.ZonaEnvio.cfg02_TablaLectura = Nothing
        Me.ZonaEnvio.cfg03_ColumnaLectura = Nothing
        Me.ZonaEnvio.cfg04_ColumnaMostrar = Nothing
        Me.ZonaEnvio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZonaEnvio.Location = New System.Drawing.Point(382, 25)
        Me.ZonaEnvio.Name = "Zona2"
        Me.ZonaEnvio.Size = New System.Drawing.Size(320, 21)
        Me.ZonaEnvio.TabIndex = 410
        Me.ZonaEnvio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZonaEnvio.UseMnemonic = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(298, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 15)
        Me.Label2.TabIndex = 409
        Me.Label2.Text = "Zona"
        '
        'NumeroEnvioLabel
        '
        Me.NumeroEnvioLabel.AutoSize = True
        Me.NumeroEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumeroEnvioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroEnvioLabel.Location = New System.Drawing.Point(503, 54)
        Me.NumeroEnvioLabel.Name = "Numero_EnvioLabel"
        Me.NumeroEnvioLabel.Size = New System.Drawing.Size(19, 15)
        Me.NumeroEnvioLabel.TabIndex = 4
        Me.NumeroEnvioLabel.Text = "Nº"
        '
        'Numero_Envio
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.FontData.Name = "Microsoft Sans Serif"
        Appearance3.FontData.SizeInPoints = 8.0!
        Me.Numero_Envio.Appearance = Appearance3
        Me.Numero_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Numero_Envio", True))
        Me.Numero_Envio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numero_Envio.Location = New System.Drawing.Point(528, 52)
        Me.Numero_Envio.Name = "Numero_Envio"
        Me.Numero_Envio.Size = New System.Drawing.Size(174, 21)
        Me.Numero_Envio.TabIndex = 5
        '
        'DireccionEnvioLabel
        '
        Me.DireccionEnvioLabel.AutoSize = True
        Me.DireccionEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.DireccionEnvioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionEnvioLabel.Location = New System.Drawing.Point(20, 54)
        Me.DireccionEnvioLabel.Name = "Direccion_EnvioLabel"
        Me.DireccionEnvioLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionEnvioLabel.TabIndex = 2
        Me.DireccionEnvioLabel.Text = "Dirección"
        '
        'Direccion_Envio
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.Name = "Microsoft Sans Serif"
        Appearance4.FontData.SizeInPoints = 8.0!
        Me.Direccion_Envio.Appearance = Appearance4
        Me.Direccion_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Direccion_Envio", True))
        Me.Direccion_Envio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Direccion_Envio.Location = New System.Drawing.Point(123, 51)
        Me.Direccion_Envio.Name = "Direccion_Envio"
        Me.Direccion_Envio.Size = New System.Drawing.Size(372, 21)
        Me.Direccion_Envio.TabIndex = 3
        '
        'CodigoCalleEnvioLabel
        '
        Me.CodigoCalleEnvioLabel.AutoSize = True
        Me.CodigoCalleEnvioLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoCalleEnvioLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoCalleEnvioLabel.Location = New System.Drawing.Point(20, 28)
        Me.CodigoCalleEnvioLabel.Name = "Codigo_Calle_EnvioLabel"
        Me.CodigoCalleEnvioLabel.Size = New System.Drawing.Size(77, 15)
        Me.CodigoCalleEnvioLabel.TabIndex = 0
        Me.CodigoCalleEnvioLabel.Text = "Código Calle"
        '
        'Codigo_Calle_Envio
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Appearance5.FontData.BoldAsString = "False"
        Appearance5.FontData.Name = "Microsoft Sans Serif"
        Appearance5.FontData.SizeInPoints = 8.0!
        Me.Codigo_Calle_Envio.Appearance = Appearance5
        Me.Codigo_Calle_Envio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo_Calle_Envio", True))
        Me.Codigo_Calle_Envio.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_Calle_Envio.Location = New System.Drawing.Point(123, 25)
        Me.Codigo_Calle_Envio.Name = "Codigo_Calle_Envio"
        Me.Codigo_Calle_Envio.Size = New System.Drawing.Size(87, 21)
        Me.Codigo_Calle_Envio.TabIndex = 1
        Me.Codigo_Calle_Envio.Value = Nothing
        '
        'ZonaCliente
        '
        Me.ZonaCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ZonaCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZonaCliente.Cfg01_ControlEnlace = Nothing
        Me.ZonaCliente.cfg02_TablaLectura = Nothing
        Me.ZonaCliente.cfg03_ColumnaLectura = Nothing
        Me.ZonaCliente.cfg04_ColumnaMostrar = Nothing
        Me.ZonaCliente.Location = New System.Drawing.Point(393, 66)
        Me.ZonaCliente.Name = "Zona1"
        Me.ZonaCliente.Size = New System.Drawing.Size(320, 22)
        Me.ZonaCliente.TabIndex = 408
        Me.ZonaCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ZonaCliente.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(309, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 15)
        Me.Label1.TabIndex = 407
        Me.Label1.Text = "Zona"
        '
        'BuscarCodigoPostal
        '
        Me.BuscarCodigoPostal.CausesValidation = False
        Me.BuscarCodigoPostal.Cfg01_ControlEnlace = Nothing
        Me.BuscarCodigoPostal.Cfg02_TablaSQL = Nothing
        Me.BuscarCodigoPostal.Cfg03_ColumnasSQL = "*"
        Me.BuscarCodigoPostal.Cfg04_WhereSQL = ""
        Me.BuscarCodigoPostal.Cfg05_OrderBySQL = ""
        Me.BuscarCodigoPostal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCodigoPostal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCodigoPostal.Location = New System.Drawing.Point(227, 118)
        Me.BuscarCodigoPostal.Name = "BuscarCP1"
        Me.BuscarCodigoPostal.Size = New System.Drawing.Size(35, 22)
        Me.BuscarCodigoPostal.TabIndex = 406
        Me.BuscarCodigoPostal.TabStop = False
        Me.BuscarCodigoPostal.Text = "..."
        Me.BuscarCodigoPostal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCodigoPostal.UseVisualStyleBackColor = True
        '
        'MtoCodigoPostal
        '
        Me.MtoCodigoPostal.CausesValidation = False
        Me.MtoCodigoPostal.Cfg01_ControlEnlace = Nothing
        Me.MtoCodigoPostal.Cfg02_FormMto = Nothing
        Me.MtoCodigoPostal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoCodigoPostal.Location = New System.Drawing.Point(268, 118)
        Me.MtoCodigoPostal.Name = "MtoCP1"
        Me.MtoCodigoPostal.Size = New System.Drawing.Size(35, 22)
        Me.MtoCodigoPostal.TabIndex = 405
        Me.MtoCodigoPostal.TabStop = False
        Me.MtoCodigoPostal.Text = ">>"
        Me.MtoCodigoPostal.UseVisualStyleBackColor = True
        '
        'BuscarCalle
        '
        Me.BuscarCalle.CausesValidation = False
        Me.BuscarCalle.Cfg01_ControlEnlace = Nothing
        Me.BuscarCalle.Cfg02_TablaSQL = Nothing
        Me.BuscarCalle.Cfg03_ColumnasSQL = "*"
        Me.BuscarCalle.Cfg04_WhereSQL = ""
        Me.BuscarCalle.Cfg05_OrderBySQL = ""
        Me.BuscarCalle.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCalle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCalle.Location = New System.Drawing.Point(227, 66)
        Me.BuscarCalle.Name = "BuscarCalle1"
        Me.BuscarCalle.Size = New System.Drawing.Size(35, 22)
        Me.BuscarCalle.TabIndex = 404
        Me.BuscarCalle.TabStop = False
        Me.BuscarCalle.Text = "..."
        Me.BuscarCalle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCalle.UseVisualStyleBackColor = True
        '
        'BuscarCodigo
        '
        Me.BuscarCodigo.CausesValidation = False
        Me.BuscarCodigo.Cfg01_ControlEnlace = Nothing
        Me.BuscarCodigo.Cfg02_TablaSQL = Nothing
        Me.BuscarCodigo.Cfg03_ColumnasSQL = "*"
        Me.BuscarCodigo.Cfg04_WhereSQL = ""
        Me.BuscarCodigo.Cfg05_OrderBySQL = ""
        Me.BuscarCodigo.Cfg06_Enlazado_A_Clave = False
        Me.BuscarCodigo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarCodigo.Location = New System.Drawing.Point(227, 14)
        Me.BuscarCodigo.Name = "BuscarCodigo"
        Me.BuscarCodigo.Size = New System.Drawing.Size(35, 22)
        Me.BuscarCodigo.TabIndex = 403
        Me.BuscarCodigo.TabStop = False
        Me.BuscarCodigo.Text = "..."
        Me.BuscarCodigo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarCodigo.UseVisualStyleBackColor = True
        '
        'MtoCalle1
        '
        Me.MtoCalle1.CausesValidation = False
        Me.MtoCalle1.Cfg01_ControlEnlace = Nothing
        Me.MtoCalle1.Cfg02_FormMto = Nothing
        Me.MtoCalle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtoCalle1.Location = New System.Drawing.Point(268, 66)
        Me.MtoCalle1.Name = "MtoCalle1"
        Me.MtoCalle1.Size = New System.Drawing.Size(35, 22)
        Me.MtoCalle1.TabIndex = 402
        Me.MtoCalle1.TabStop = False
        Me.MtoCalle1.Text = ">>"
        Me.MtoCalle1.UseVisualStyleBackColor = True
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(134, 14)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(87, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(31, 18)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(134, 40)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(579, 22)
        Me.Nombre.TabIndex = 3
        '
        'NifLabel
        '
        Me.NifLabel.AutoSize = True
        Me.NifLabel.BackColor = System.Drawing.Color.Transparent
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(393, 173)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(158, 15)
        Me.NifLabel.TabIndex = 18
        Me.NifLabel.Text = "Nº Documento (Nif/Cif/etc..)"
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.BackColor = System.Drawing.Color.Transparent
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(31, 44)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Nombre"
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(572, 170)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(140, 22)
        Me.Nif.TabIndex = 19
        '
        'Codigo_Calle
        '
        Me.Codigo_Calle.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo_Calle", True))
        Me.Codigo_Calle.Location = New System.Drawing.Point(134, 66)
        Me.Codigo_Calle.Name = "Codigo_Calle"
        Me.Codigo_Calle.Size = New System.Drawing.Size(87, 22)
        Me.Codigo_Calle.TabIndex = 5
        Me.Codigo_Calle.Value = Nothing
        '
        'TelMovilLabel
        '
        Me.TelMovilLabel.AutoSize = True
        Me.TelMovilLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelMovilLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelMovilLabel.Location = New System.Drawing.Point(322, 231)
        Me.TelMovilLabel.Name = "Tel_MovilLabel"
        Me.TelMovilLabel.Size = New System.Drawing.Size(58, 15)
        Me.TelMovilLabel.TabIndex = 16
        Me.TelMovilLabel.Text = "Tel. Móvil"
        '
        'Codigo_CalleLabel
        '
        Me.Codigo_CalleLabel.AutoSize = True
        Me.Codigo_CalleLabel.BackColor = System.Drawing.Color.Transparent
        Me.Codigo_CalleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_CalleLabel.Location = New System.Drawing.Point(31, 70)
        Me.Codigo_CalleLabel.Name = "Codigo_CalleLabel"
        Me.Codigo_CalleLabel.Size = New System.Drawing.Size(77, 15)
        Me.Codigo_CalleLabel.TabIndex = 4
        Me.Codigo_CalleLabel.Text = "Código Calle"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(393, 227)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(113, 22)
        Me.Tel_Movil.TabIndex = 17
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(134, 91)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(372, 22)
        Me.Direccion.TabIndex = 7
        '
        'TelFijoLabel
        '
        Me.TelFijoLabel.AutoSize = True
        Me.TelFijoLabel.BackColor = System.Drawing.Color.Transparent
        Me.TelFijoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelFijoLabel.Location = New System.Drawing.Point(31, 230)
        Me.TelFijoLabel.Name = "Tel_FijoLabel"
        Me.TelFijoLabel.Size = New System.Drawing.Size(48, 15)
        Me.TelFijoLabel.TabIndex = 14
        Me.TelFijoLabel.Text = "Tel. Fijo"
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionLabel.Location = New System.Drawing.Point(31, 95)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 6
        Me.DireccionLabel.Text = "Dirección"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(134, 228)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(113, 22)
        Me.Tel_Fijo.TabIndex = 15
        '
        'Numero
        '
        Me.Numero.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Numero", True))
        Me.Numero.Location = New System.Drawing.Point(539, 93)
        Me.Numero.Name = "Numero"
        Me.Numero.Size = New System.Drawing.Size(174, 22)
        Me.Numero.TabIndex = 9
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.BackColor = System.Drawing.Color.Transparent
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(309, 122)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 12
        Me.PoblacionLabel.Text = "Población"
        '
        'NumeroLabel
        '
        Me.NumeroLabel.AutoSize = True
        Me.NumeroLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumeroLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeroLabel.Location = New System.Drawing.Point(514, 95)
        Me.NumeroLabel.Name = "NumeroLabel"
        Me.NumeroLabel.Size = New System.Drawing.Size(19, 15)
        Me.NumeroLabel.TabIndex = 8
        Me.NumeroLabel.Text = "Nº"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(393, 118)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(320, 22)
        Me.Poblacion.TabIndex = 13
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(134, 118)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(87, 22)
        Me.Codigo_Postal.TabIndex = 11
        '
        'CodigoPostalLabel
        '
        Me.CodigoPostalLabel.AutoSize = True
        Me.CodigoPostalLabel.BackColor = System.Drawing.Color.Transparent
        Me.CodigoPostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPostalLabel.Location = New System.Drawing.Point(31, 122)
        Me.CodigoPostalLabel.Name = "Codigo_PostalLabel"
        Me.CodigoPostalLabel.Size = New System.Drawing.Size(85, 15)
        Me.CodigoPostalLabel.TabIndex = 10
        Me.CodigoPostalLabel.Text = "Código Postal"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(913, 610)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.UltFechaMovPuntos)
        Me.GroupBox4.Controls.Add(Me.TotalPuntos)
        Me.GroupBox4.Controls.Add(Me.FechaUltMovimientoLabel)
        Me.GroupBox4.Controls.Add(Me.TotalPuntosLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(70, 70)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(744, 429)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fidelización y Puntos"
        '
        'UltFechaMovPuntos
        '
        Me.UltFechaMovPuntos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UltFechaMovPuntos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UltFechaMovPuntos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltFechaMovPuntos.Location = New System.Drawing.Point(357, 214)
        Me.UltFechaMovPuntos.Name = "Ult_Fecha_Mov_Puntos"
        Me.UltFechaMovPuntos.Size = New System.Drawing.Size(100, 23)
        Me.UltFechaMovPuntos.TabIndex = 2
        Me.UltFechaMovPuntos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UltFechaMovPuntos.Value = Nothing
        Me.UltFechaMovPuntos.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'TotalPuntos
        '
        Me.TotalPuntos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPuntos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPuntos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPuntos.Location = New System.Drawing.Point(357, 162)
        Me.TotalPuntos.Name = "Total_Puntos"
        Me.TotalPuntos.Size = New System.Drawing.Size(100, 23)
        Me.TotalPuntos.TabIndex = 4
        Me.TotalPuntos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalPuntos.Value = Nothing
        Me.TotalPuntos.VerDecimales = CType(6, CapaUtil.zFormatStr.TipoDecimales)
        Me.TotalPuntos.VerFechaLimite = New Date(CType(0, Long))
        '
        'FechaUltMovimientoLabel
        '
        Me.FechaUltMovimientoLabel.AutoSize = True
        Me.FechaUltMovimientoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaUltMovimientoLabel.Location = New System.Drawing.Point(202, 222)
        Me.FechaUltMovimientoLabel.Name = "Fecha_Ult_MovimientoLabel"
        Me.FechaUltMovimientoLabel.Size = New System.Drawing.Size(130, 15)
        Me.FechaUltMovimientoLabel.TabIndex = 2
        Me.FechaUltMovimientoLabel.Text = "Últ. Fecha Movimiento"
        '
        'TotalPuntosLabel
        '
        Me.TotalPuntosLabel.AutoSize = True
        Me.TotalPuntosLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPuntosLabel.Location = New System.Drawing.Point(202, 169)
        Me.TotalPuntosLabel.Name = "Total_PuntosLabel"
        Me.TotalPuntosLabel.Size = New System.Drawing.Size(77, 15)
        Me.TotalPuntosLabel.TabIndex = 0
        Me.TotalPuntosLabel.Text = "Total Puntos"
        '
        'VariosTabPage
        '
        Me.VariosTabPage.Controls.Add(Me.GroupBox3)
        Me.VariosTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.VariosTabPage.Name = "UltraTabPageControl3"
        Me.VariosTabPage.Size = New System.Drawing.Size(913, 610)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.BorrarCodigoButton)
        Me.GroupBox3.Controls.Add(Me.LeerCodigoButton)
        Me.GroupBox3.Controls.Add(Me.CodigoPulseraLabel)
        Me.GroupBox3.Controls.Add(Me.LblCodigoPulsera)
        Me.GroupBox3.Controls.Add(Me.NotasLabel)
        Me.GroupBox3.Controls.Add(Me.Notas)
        Me.GroupBox3.Controls.Add(Me.PerfilBuscar)
        Me.GroupBox3.Controls.Add(Me.LblPerfil)
        Me.GroupBox3.Controls.Add(Me.NumPerfilDepArtLabel)
        Me.GroupBox3.Controls.Add(Me.NumPerfilDepArt)
        Me.GroupBox3.Location = New System.Drawing.Point(36, 73)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(819, 432)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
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
        Me.PerfilBuscar.Location = New System.Drawing.Point(283, 159)
        Me.PerfilBuscar.Name = "PerfilBuscar"
        Me.PerfilBuscar.Size = New System.Drawing.Size(35, 21)
        Me.PerfilBuscar.TabIndex = 88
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
        Me.LblPerfil.Location = New System.Drawing.Point(324, 159)
        Me.LblPerfil.Name = "LblPerfil"
        Me.LblPerfil.Size = New System.Drawing.Size(325, 21)
        Me.LblPerfil.TabIndex = 87
        Me.LblPerfil.UseMnemonic = False
        '
        'NumPerfilDepArtLabel
        '
        Me.NumPerfilDepArtLabel.AutoSize = True
        Me.NumPerfilDepArtLabel.BackColor = System.Drawing.Color.Transparent
        Me.NumPerfilDepArtLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumPerfilDepArtLabel.Location = New System.Drawing.Point(61, 162)
        Me.NumPerfilDepArtLabel.Name = "Num_Perfil_DepArtLabel"
        Me.NumPerfilDepArtLabel.Size = New System.Drawing.Size(133, 15)
        Me.NumPerfilDepArtLabel.TabIndex = 85
        Me.NumPerfilDepArtLabel.Text = "Código Perfil Artículos"
        '
        'NumPerfilDepArt
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorDisabled = System.Drawing.Color.White
        Appearance6.FontData.BoldAsString = "False"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 8.0!
        Me.NumPerfilDepArt.Appearance = Appearance6
        Me.NumPerfilDepArt.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Perfil_Plus", True))
        Me.NumPerfilDepArt.Location = New System.Drawing.Point(228, 159)
        Me.NumPerfilDepArt.Name = "Num_Perfil_DepArt"
        Me.NumPerfilDepArt.Size = New System.Drawing.Size(49, 21)
        Me.NumPerfilDepArt.TabIndex = 86
        Me.NumPerfilDepArt.Value = Nothing
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(913, 610)
        '
        'ClienteTabs
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Me.ClienteTabs.ActiveTabAppearance = Appearance7
        Me.ClienteTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ClienteTabs.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ClienteTabs.ClientAreaAppearance = Appearance9
        Me.ClienteTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ClienteTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.ClienteTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.ClienteTabs.Controls.Add(Me.VariosTabPage)
        Me.ClienteTabs.Location = New System.Drawing.Point(8, 47)
        Me.ClienteTabs.Name = "TellaNoPestanya1"
        Me.ClienteTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ClienteTabs.Size = New System.Drawing.Size(917, 636)
        Me.ClienteTabs.TabIndex = 30
        UltraTab87.TabPage = Me.UltraTabPageControl1
        UltraTab87.Text = "Datos Generales"
        UltraTab88.Key = "Puntos"
        UltraTab88.TabPage = Me.UltraTabPageControl2
        UltraTab88.Text = "Fidelización y Puntos"
        UltraTab89.TabPage = Me.VariosTabPage
        UltraTab89.Text = "Varios"
        Me.ClienteTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab87, UltraTab88, UltraTab89})
        Me.ClienteTabs.TabStop = False
        Me.ClienteTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'BarraHerramientas
        '
        Me.BarraHerramientas.BackColor = System.Drawing.Color.Transparent
        Me.BarraHerramientas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BarraHerramientas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarraHerramientas.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BarraHerramientas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiarDatosEnvioItem, Me.VerificarDatosItem})
        Me.BarraHerramientas.Location = New System.Drawing.Point(0, 679)
        Me.BarraHerramientas.Name = "ToolStrip1"
        Me.BarraHerramientas.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BarraHerramientas.Size = New System.Drawing.Size(930, 25)
        Me.BarraHerramientas.TabIndex = 33
        Me.BarraHerramientas.Text = "ToolStrip1"
        '
        'CopiarDatosEnvioItem
        '
        Me.CopiarDatosEnvioItem.Image = My.Resources.Resources.ypy
        Me.CopiarDatosEnvioItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopiarDatosEnvioItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopiarDatosEnvioItem.Name = "CopiaDatosEnvio"
        Me.CopiarDatosEnvioItem.Size = New System.Drawing.Size(158, 22)
        Me.CopiarDatosEnvioItem.Text = "Copiar Datos Para Envíos"
        '
        'VerificarDatosItem
        '
        Me.VerificarDatosItem.Image = My.Resources.Resources.yqd
        Me.VerificarDatosItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerificarDatosItem.Name = "BtnVerificar"
        Me.VerificarDatosItem.Size = New System.Drawing.Size(222, 22)
        Me.VerificarDatosItem.Text = "Verificar Datos Clientes Control Fiscal"
        '
        'BorrarCodigoButton
        '
        Me.BorrarCodigoButton.Location = New System.Drawing.Point(453, 118)
        Me.BorrarCodigoButton.Name = "BorrarPulsera"
        Me.BorrarCodigoButton.Size = New System.Drawing.Size(100, 21)
        Me.BorrarCodigoButton.TabIndex = 436
        Me.BorrarCodigoButton.Text = "Borrar Código"
        Me.BorrarCodigoButton.UseVisualStyleBackColor = True
        Me.BorrarCodigoButton.Visible = False
        '
        'LeerCodigoButton
        '
        Me.LeerCodigoButton.Location = New System.Drawing.Point(347, 118)
        Me.LeerCodigoButton.Name = "LeerPulsera"
        Me.LeerCodigoButton.Size = New System.Drawing.Size(100, 21)
        Me.LeerCodigoButton.TabIndex = 435
        Me.LeerCodigoButton.Text = "Leer Código"
        Me.LeerCodigoButton.UseVisualStyleBackColor = True
        Me.LeerCodigoButton.Visible = False
        '
        'CodigoPulseraLabel
        '
        Me.CodigoPulseraLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodigoPulseraLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodigoPulseraLabel.Cfg01_ControlEnlace = Nothing
        Me.CodigoPulseraLabel.cfg02_TablaLectura = Nothing
        Me.CodigoPulseraLabel.cfg03_ColumnaLectura = Nothing
        Me.CodigoPulseraLabel.cfg04_ColumnaMostrar = Nothing
        Me.CodigoPulseraLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Codigo_Pulsera", True))
        Me.CodigoPulseraLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoPulseraLabel.Location = New System.Drawing.Point(228, 118)
        Me.CodigoPulseraLabel.Name = "Codigo_PulserazLabelAsociado"
        Me.CodigoPulseraLabel.Size = New System.Drawing.Size(112, 21)
        Me.CodigoPulseraLabel.TabIndex = 434
        Me.CodigoPulseraLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodigoPulseraLabel.UseMnemonic = False
        Me.CodigoPulseraLabel.Visible = False
        '
        'LblCodigoPulsera
        '
        Me.LblCodigoPulsera.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigoPulsera.Location = New System.Drawing.Point(61, 118)
        Me.LblCodigoPulsera.Name = "LblCodigo_Pulsera"
        Me.LblCodigoPulsera.Size = New System.Drawing.Size(169, 21)
        Me.LblCodigoPulsera.TabIndex = 433
        Me.LblCodigoPulsera.Text = "Código Pulsera Proximidad"
        Me.LblCodigoPulsera.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCodigoPulsera.Visible = False
        '
        'NotasLabel
        '
        Me.NotasLabel.AutoSize = True
        Me.NotasLabel.BackColor = System.Drawing.Color.Transparent
        Me.NotasLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotasLabel.Location = New System.Drawing.Point(61, 213)
        Me.NotasLabel.Name = "NotasLabel"
        Me.NotasLabel.Size = New System.Drawing.Size(40, 15)
        Me.NotasLabel.TabIndex = 431
        Me.NotasLabel.Text = "Notas"
        '
        'Notas
        '
        Me.Notas.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Notas", True))
        Me.Notas.Location = New System.Drawing.Point(228, 211)
        Me.Notas.Multiline = True
        Me.Notas.Name = "Notas"
        Me.Notas.Size = New System.Drawing.Size(526, 98)
        Me.Notas.TabIndex = 432
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(33, 264)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(653, 15)
        Me.Label31.TabIndex = 479
        Me.Label31.Text = "Nombre Fiscal (Veri*Factu / TicketBai) solo para los casos en que el Nombre Fisca" &
    "l del cliente supere los 40 dígitos"
        '
        'Nombre_Fiscal_Largo
        '
        Me.Nombre_Fiscal_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ClientesBindingSource, "Nombre_Fiscal_Largo", True))
        Me.Nombre_Fiscal_Largo.Location = New System.Drawing.Point(33, 284)
        Me.Nombre_Fiscal_Largo.Name = "Nombre_Fiscal_Largo"
        Me.Nombre_Fiscal_Largo.Size = New System.Drawing.Size(854, 22)
        Me.Nombre_Fiscal_Largo.TabIndex = 480
        '
        'FormClientes_SDO
        '
        Me.ClientSize = New System.Drawing.Size(930, 704)
        Me.Name = "FormClientes_SDO"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CodigoPaisResidencia_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoDocumento_Cliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Nota_Ultimo_Pedido4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nota_Ultimo_Pedido1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Calle_Envio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Calle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.VariosTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumPerfilDepArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClienteTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClienteTabs.ResumeLayout(False)
        Me.BarraHerramientas.ResumeLayout(False)
        Me.BarraHerramientas.PerformLayout()
        CType(Me.Notas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Fiscal_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClientesBindingSource As BindingSource
    Friend WithEvents ClientesDataSet As CapaDatos.DsClientesSDO
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Numero_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Calle_Envio As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ZonaCliente As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarCodigoPostal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoCodigoPostal As CapaUtil.TellaNoBotonMto
    Friend WithEvents BuscarCalle As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BuscarCodigo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoCalle1 As CapaUtil.TellaNoBotonMto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Calle As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Numero As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ClienteTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents ZonaEnvio As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Tel_Movil_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Tel_Fijo_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo_Postal_Envio As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BuscarCodigoPostalEnvio As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoCodigoPostalEnvio As CapaUtil.TellaNoBotonMto
    Friend WithEvents BuscarCalleEnvio As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents MtoCalleEnvio As CapaUtil.TellaNoBotonMto
    Friend WithEvents CopiarDatos As Button
    Friend WithEvents Nota_Ultimo_Pedido2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nota_Ultimo_Pedido1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nota_Ultimo_Pedido4 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nota_Ultimo_Pedido3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoPostalLabel As Label
    Friend WithEvents NumeroLabel As Label
    Friend WithEvents PoblacionLabel As Label
    Friend WithEvents DireccionLabel As Label
    Friend WithEvents TelFijoLabel As Label
    Friend WithEvents Codigo_CalleLabel As Label
    Friend WithEvents TelMovilLabel As Label
    Friend WithEvents NombreLabel As Label
    Friend WithEvents NifLabel As Label
    Friend WithEvents CodigoLabel As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CodigoCalleEnvioLabel As Label
    Friend WithEvents DireccionEnvioLabel As Label
    Friend WithEvents NumeroEnvioLabel As Label
    Friend WithEvents TelMovilEnvioLabel As Label
    Friend WithEvents TelFijoEnvioLabel As Label
    Friend WithEvents PoblacionEnvioLabel As Label
    Friend WithEvents CodigoPostalEnvioLabel As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents UltimasNotasLabel As Label
    Friend WithEvents BarraHerramientas As CapaUtil.TellaNoToolStrip
    Friend WithEvents CopiarDatosEnvioItem As ToolStripButton
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents UltFechaMovPuntos As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalPuntos As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FechaUltMovimientoLabel As Label
    Friend WithEvents TotalPuntosLabel As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents VariosTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PerfilBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblPerfil As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents NumPerfilDepArtLabel As Label
    Friend WithEvents NumPerfilDepArt As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label4 As Label
    Friend WithEvents Enviar_Documentacion_Email As CapaUtil.TellaNoEditorCheck
    Private WithEvents Label20 As Label
    Friend WithEvents TipoDocumento_Cliente As CapaUtil.TellaNoEditorCombo
    Private WithEvents Label7 As Label
    Friend WithEvents CodigoPaisResidencia_Cliente As CapaUtil.TellaNoEditorCombo
    Friend WithEvents VerificarDatosItem As ToolStripButton
    Friend WithEvents BorrarCodigoButton As Button
    Friend WithEvents LeerCodigoButton As Button
    Friend WithEvents CodigoPulseraLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents LblCodigoPulsera As Label
    Friend WithEvents NotasLabel As Label
    Friend WithEvents Notas As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label31 As Label
    Friend WithEvents Nombre_Fiscal_Largo As CapaUtil.TellaNoEditorTexto
End Class
