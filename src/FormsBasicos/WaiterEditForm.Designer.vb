Imports CapaUtil.ToolStripRENVEREL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaiterEditForm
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
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ModifyPasswordButton = New CapaUtil.TellaNoBotonBuscador()
        Me.LblPassword = New CapaUtil.TellaNoLabelAsociado()
        Me.PassWord = New CapaUtil.TellaNoEditorTexto()
        Me.WaiterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WaiterDataSet = New CapaDatos.DsCamareros()
        Me.TownMaintenanceButton = New CapaUtil.TellaNoBotonMto()
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNombre = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoEditorTexto()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.Direccion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo_Postal = New System.Windows.Forms.Label()
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto()
        Me.LblPoblacion = New System.Windows.Forms.Label()
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto()
        Me.LblNif = New System.Windows.Forms.Label()
        Me.Nif = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Fijo = New System.Windows.Forms.Label()
        Me.Tel_Fijo = New CapaUtil.TellaNoEditorTexto()
        Me.LblTel_Movil = New System.Windows.Forms.Label()
        Me.Tel_Movil = New CapaUtil.TellaNoEditorTexto()
        Me.LblE_Mail = New System.Windows.Forms.Label()
        Me.E_Mail = New CapaUtil.TellaNoEditorTexto()
        Me.PassWordTitleLabel = New System.Windows.Forms.Label()
        Me.Activar_PassWord = New CapaUtil.TellaNoEditorCheck()
        Me.Zurdo = New CapaUtil.TellaNoEditorCheck()
        Me.AccessOptionsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Opc_AsignarCliente = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ModificarClientes = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Fra_Rectificativas = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Comprobante = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Precio = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Utilidades = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AbonoTicket = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_RepetirTicket = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_TransferenciaPago = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Cajon = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Dto = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Invitacion = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_BorrarTicket = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_TraspasoMesas = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_TicketsFactura = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_OtrasOpciones = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_DtoLinea = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AnularLinea = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Supervisor = New CapaUtil.TellaNoEditorCheck()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Opc_RestriccionFechasAsignarCliente = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_VariarPrecioComprobante = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AnularLineaComandaAparcada = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_VariarUniComprobante = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_VariarUniEnviadasCocina = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_NoBorrar_SiComprobante = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ModificarPrecio = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AnularLineaCocina = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AbonoPorLinea = New CapaUtil.TellaNoEditorCheck()
        Me.CashAccessTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Opc_ReimpresionCierre = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ReabrirTurnos = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ModifArqueoUnaVez = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_InformesAutomaticos = New System.Windows.Forms.CheckBox()
        Me.Opc_CajonEnCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_AnularApunte = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Deposito = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ConceptosCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ConfInformesAut = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_CerrarDia = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_CerrarTurno = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ImpArqueoUnaSolaVez = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ImpArqueoSimple = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ImpArqueoGeneral = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ImpArqueoCiego = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Arqueo = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Cierres = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ApuntesCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_ConsultaDocumentos = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Informes = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_VerBorrarCaja = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Caja = New CapaUtil.TellaNoEditorCheck()
        Me.Opc_Cobros = New CapaUtil.TellaNoEditorCheck()
        Me.PermissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.CopyAccessButton = New System.Windows.Forms.ToolStripButton()
        Me.ObservacionesLabel = New System.Windows.Forms.Label()
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaiterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WaiterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccessOptionsTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.CashAccessTabPage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PermissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.BottomToolStrip.SuspendLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(753, 564)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(727, 457)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Controls.Add(Me.ModifyPasswordButton)
        Me.GroupBox1.Controls.Add(Me.LblPassword)
        Me.GroupBox1.Controls.Add(Me.PassWord)
        Me.GroupBox1.Controls.Add(Me.TownMaintenanceButton)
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
        Me.GroupBox1.Controls.Add(Me.LblNif)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.LblTel_Fijo)
        Me.GroupBox1.Controls.Add(Me.Tel_Fijo)
        Me.GroupBox1.Controls.Add(Me.LblTel_Movil)
        Me.GroupBox1.Controls.Add(Me.Tel_Movil)
        Me.GroupBox1.Controls.Add(Me.LblE_Mail)
        Me.GroupBox1.Controls.Add(Me.E_Mail)
        Me.GroupBox1.Controls.Add(Me.PassWordTitleLabel)
        Me.GroupBox1.Controls.Add(Me.Activar_PassWord)
        Me.GroupBox1.Controls.Add(Me.Zurdo)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 437)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'ModifyPasswordButton
        '
        Me.ModifyPasswordButton.CausesValidation = False
        Me.ModifyPasswordButton.Cfg01_ControlEnlace = Nothing
        Me.ModifyPasswordButton.Cfg02_TablaSQL = Nothing
        Me.ModifyPasswordButton.Cfg03_ColumnasSQL = "*"
        Me.ModifyPasswordButton.Cfg04_WhereSQL = ""
        Me.ModifyPasswordButton.Cfg05_OrderBySQL = ""
        Me.ModifyPasswordButton.Cfg06_Enlazado_A_Clave = False
        Me.ModifyPasswordButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyPasswordButton.Location = New System.Drawing.Point(407, 256)
        Me.ModifyPasswordButton.Name = "BtnModifPassword"
        Me.ModifyPasswordButton.Size = New System.Drawing.Size(35, 21)
        Me.ModifyPasswordButton.TabIndex = 460
        Me.ModifyPasswordButton.TabStop = False
        Me.ModifyPasswordButton.Text = "..."
        Me.ModifyPasswordButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ModifyPasswordButton.UseVisualStyleBackColor = True
        '
        'LblPassword
        '
        Me.LblPassword.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPassword.Cfg01_ControlEnlace = Nothing
        Me.LblPassword.cfg02_TablaLectura = Nothing
        Me.LblPassword.cfg03_ColumnaLectura = Nothing
        Me.LblPassword.cfg04_ColumnaMostrar = Nothing
        Me.LblPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPassword.Location = New System.Drawing.Point(321, 256)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(80, 22)
        Me.LblPassword.TabIndex = 459
        Me.LblPassword.Text = "* * * *"
        Me.LblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblPassword.UseMnemonic = False
        '
        'PassWord
        '
        Me.PassWord.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "PassWord", True))
        Me.PassWord.Location = New System.Drawing.Point(358, 256)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWord.Size = New System.Drawing.Size(43, 22)
        Me.PassWord.TabIndex = 402
        '
        'WaiterBindingSource
        '
        Me.WaiterBindingSource.DataMember = "Camareros"
        Me.WaiterBindingSource.DataSource = Me.WaiterDataSet
        '
        'WaiterDataSet
        '
        Me.WaiterDataSet.DataSetName = "DsCamareros"
        Me.WaiterDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TownMaintenanceButton
        '
        Me.TownMaintenanceButton.CausesValidation = False
        Me.TownMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.TownMaintenanceButton.Cfg02_FormMto = Nothing
        Me.TownMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TownMaintenanceButton.Location = New System.Drawing.Point(321, 114)
        Me.TownMaintenanceButton.Name = "MtoPoblaciones"
        Me.TownMaintenanceButton.Size = New System.Drawing.Size(35, 22)
        Me.TownMaintenanceButton.TabIndex = 399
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
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(280, 114)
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(280, 33)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 74
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(25, 37)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(192, 33)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(82, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = 0
        '
        'LblNombre
        '
        Me.LblNombre.AutoSize = True
        Me.LblNombre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre.Location = New System.Drawing.Point(25, 64)
        Me.LblNombre.Name = "LblNombre"
        Me.LblNombre.Size = New System.Drawing.Size(52, 15)
        Me.LblNombre.TabIndex = 2
        Me.LblNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(192, 60)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(486, 22)
        Me.Nombre.TabIndex = 3
        '
        'LblDireccion
        '
        Me.LblDireccion.AutoSize = True
        Me.LblDireccion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.Location = New System.Drawing.Point(25, 91)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.Size = New System.Drawing.Size(61, 15)
        Me.LblDireccion.TabIndex = 4
        Me.LblDireccion.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(192, 87)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(486, 22)
        Me.Direccion.TabIndex = 5
        '
        'LblCodigo_Postal
        '
        Me.LblCodigo_Postal.AutoSize = True
        Me.LblCodigo_Postal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo_Postal.Location = New System.Drawing.Point(25, 118)
        Me.LblCodigo_Postal.Name = "LblCodigo_Postal"
        Me.LblCodigo_Postal.Size = New System.Drawing.Size(85, 15)
        Me.LblCodigo_Postal.TabIndex = 6
        Me.LblCodigo_Postal.Text = "Código Postal"
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(192, 114)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(82, 22)
        Me.Codigo_Postal.TabIndex = 7
        '
        'LblPoblacion
        '
        Me.LblPoblacion.AutoSize = True
        Me.LblPoblacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPoblacion.Location = New System.Drawing.Point(25, 145)
        Me.LblPoblacion.Name = "LblPoblacion"
        Me.LblPoblacion.Size = New System.Drawing.Size(63, 15)
        Me.LblPoblacion.TabIndex = 8
        Me.LblPoblacion.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(192, 141)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(486, 22)
        Me.Poblacion.TabIndex = 9
        '
        'LblNif
        '
        Me.LblNif.AutoSize = True
        Me.LblNif.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNif.Location = New System.Drawing.Point(25, 172)
        Me.LblNif.Name = "LblNif"
        Me.LblNif.Size = New System.Drawing.Size(35, 15)
        Me.LblNif.TabIndex = 10
        Me.LblNif.Text = "D.N.I."
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(192, 168)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(120, 22)
        Me.Nif.TabIndex = 11
        '
        'LblTel_Fijo
        '
        Me.LblTel_Fijo.AutoSize = True
        Me.LblTel_Fijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Fijo.Location = New System.Drawing.Point(25, 199)
        Me.LblTel_Fijo.Name = "LblTel_Fijo"
        Me.LblTel_Fijo.Size = New System.Drawing.Size(48, 15)
        Me.LblTel_Fijo.TabIndex = 12
        Me.LblTel_Fijo.Text = "Tel. Fijo"
        '
        'Tel_Fijo
        '
        Me.Tel_Fijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Tel_Fijo", True))
        Me.Tel_Fijo.Location = New System.Drawing.Point(192, 195)
        Me.Tel_Fijo.Name = "Tel_Fijo"
        Me.Tel_Fijo.Size = New System.Drawing.Size(120, 22)
        Me.Tel_Fijo.TabIndex = 13
        '
        'LblTel_Movil
        '
        Me.LblTel_Movil.AutoSize = True
        Me.LblTel_Movil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel_Movil.Location = New System.Drawing.Point(326, 199)
        Me.LblTel_Movil.Name = "LblTel_Movil"
        Me.LblTel_Movil.Size = New System.Drawing.Size(58, 15)
        Me.LblTel_Movil.TabIndex = 14
        Me.LblTel_Movil.Text = "Tel. Móvil"
        '
        'Tel_Movil
        '
        Me.Tel_Movil.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Tel_Movil", True))
        Me.Tel_Movil.Location = New System.Drawing.Point(421, 195)
        Me.Tel_Movil.Name = "Tel_Movil"
        Me.Tel_Movil.Size = New System.Drawing.Size(120, 22)
        Me.Tel_Movil.TabIndex = 15
        '
        'LblE_Mail
        '
        Me.LblE_Mail.AutoSize = True
        Me.LblE_Mail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE_Mail.Location = New System.Drawing.Point(25, 226)
        Me.LblE_Mail.Name = "LblE_Mail"
        Me.LblE_Mail.Size = New System.Drawing.Size(41, 15)
        Me.LblE_Mail.TabIndex = 16
        Me.LblE_Mail.Text = "E-Mail"
        '
        'E_Mail
        '
        Me.E_Mail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "E_Mail", True))
        Me.E_Mail.Location = New System.Drawing.Point(192, 222)
        Me.E_Mail.Name = "E_Mail"
        Me.E_Mail.Size = New System.Drawing.Size(486, 22)
        Me.E_Mail.TabIndex = 17
        '
        'PassWordTitleLabel
        '
        Me.PassWordTitleLabel.AutoSize = True
        Me.PassWordTitleLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWordTitleLabel.Location = New System.Drawing.Point(238, 260)
        Me.PassWordTitleLabel.Name = "LblPassWord_Bloq_Terminal"
        Me.PassWordTitleLabel.Size = New System.Drawing.Size(67, 15)
        Me.PassWordTitleLabel.TabIndex = 22
        Me.PassWordTitleLabel.Text = "PassWord"
        '
        'Activar_PassWord
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Activar_PassWord.Appearance = Appearance1
        Me.Activar_PassWord.BackColor = System.Drawing.Color.Transparent
        Me.Activar_PassWord.BitAsociado = 0
        Me.Activar_PassWord.BloquearEdicion = False
        Me.Activar_PassWord.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_PassWord.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Activar_PassWord", True))
        Me.Activar_PassWord.Location = New System.Drawing.Point(27, 257)
        Me.Activar_PassWord.Name = "Activar_PassWord"
        Me.Activar_PassWord.Size = New System.Drawing.Size(180, 20)
        Me.Activar_PassWord.TabIndex = 25
        Me.Activar_PassWord.Text = "Activar PassWord Tpv"
        '
        'Zurdo
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.Zurdo.Appearance = Appearance19
        Me.Zurdo.BackColor = System.Drawing.Color.Transparent
        Me.Zurdo.BitAsociado = 0
        Me.Zurdo.BloquearEdicion = False
        Me.Zurdo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Zurdo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Zurdo", True))
        Me.Zurdo.Location = New System.Drawing.Point(381, 169)
        Me.Zurdo.Name = "Zurdo"
        Me.Zurdo.Size = New System.Drawing.Size(160, 20)
        Me.Zurdo.TabIndex = 31
        Me.Zurdo.Text = "Empleado Zurdo"
        '
        'AccessOptionsTabPage
        '
        Me.AccessOptionsTabPage.Controls.Add(Me.GroupBox3)
        Me.AccessOptionsTabPage.Controls.Add(Me.GroupBox5)
        Me.AccessOptionsTabPage.Controls.Add(Me.GroupBox4)
        Me.AccessOptionsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.AccessOptionsTabPage.Name = "UltraTabPageControl3"
        Me.AccessOptionsTabPage.Size = New System.Drawing.Size(727, 457)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Opc_AsignarCliente)
        Me.GroupBox3.Controls.Add(Me.Opc_ModificarClientes)
        Me.GroupBox3.Controls.Add(Me.Opc_Fra_Rectificativas)
        Me.GroupBox3.Controls.Add(Me.Opc_Comprobante)
        Me.GroupBox3.Controls.Add(Me.Opc_Precio)
        Me.GroupBox3.Controls.Add(Me.Opc_Utilidades)
        Me.GroupBox3.Controls.Add(Me.Opc_AbonoTicket)
        Me.GroupBox3.Controls.Add(Me.Opc_RepetirTicket)
        Me.GroupBox3.Controls.Add(Me.Opc_TransferenciaPago)
        Me.GroupBox3.Controls.Add(Me.Opc_Cajon)
        Me.GroupBox3.Controls.Add(Me.Opc_Dto)
        Me.GroupBox3.Controls.Add(Me.Opc_Invitacion)
        Me.GroupBox3.Controls.Add(Me.Opc_BorrarTicket)
        Me.GroupBox3.Controls.Add(Me.Opc_TraspasoMesas)
        Me.GroupBox3.Controls.Add(Me.Opc_TicketsFactura)
        Me.GroupBox3.Controls.Add(Me.Opc_OtrasOpciones)
        Me.GroupBox3.Controls.Add(Me.Opc_DtoLinea)
        Me.GroupBox3.Controls.Add(Me.Opc_AnularLinea)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(52, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(616, 195)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Opc_AsignarCliente
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AsignarCliente.Appearance = Appearance2
        Me.Opc_AsignarCliente.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AsignarCliente.BitAsociado = 15
        Me.Opc_AsignarCliente.BloquearEdicion = False
        Me.Opc_AsignarCliente.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.WaiterBindingSource, "NuevosPermisos", True))
        Me.Opc_AsignarCliente.Location = New System.Drawing.Point(351, 155)
        Me.Opc_AsignarCliente.Name = "Opc_AsignarCliente"
        Me.Opc_AsignarCliente.Size = New System.Drawing.Size(200, 20)
        Me.Opc_AsignarCliente.TabIndex = 48
        Me.Opc_AsignarCliente.Text = "Asignar Cliente a Documento"
        '
        'Opc_ModificarClientes
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ModificarClientes.Appearance = Appearance54
        Me.Opc_ModificarClientes.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ModificarClientes.BitAsociado = 0
        Me.Opc_ModificarClientes.BloquearEdicion = False
        Me.Opc_ModificarClientes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ModificarClientes", True))
        Me.Opc_ModificarClientes.Location = New System.Drawing.Point(351, 51)
        Me.Opc_ModificarClientes.Name = "Opc_ModificarClientes"
        Me.Opc_ModificarClientes.Size = New System.Drawing.Size(170, 20)
        Me.Opc_ModificarClientes.TabIndex = 40
        Me.Opc_ModificarClientes.Text = "Modificar Datos Clientes"
        '
        'Opc_Fra_Rectificativas
        '
        Appearance55.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Fra_Rectificativas.Appearance = Appearance55
        Me.Opc_Fra_Rectificativas.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Fra_Rectificativas.BitAsociado = 0
        Me.Opc_Fra_Rectificativas.BloquearEdicion = False
        Me.Opc_Fra_Rectificativas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Fra_Rectificativas", True))
        Me.Opc_Fra_Rectificativas.Location = New System.Drawing.Point(351, 25)
        Me.Opc_Fra_Rectificativas.Name = "Opc_Fra_Rectificativas"
        Me.Opc_Fra_Rectificativas.Size = New System.Drawing.Size(170, 20)
        Me.Opc_Fra_Rectificativas.TabIndex = 2
        Me.Opc_Fra_Rectificativas.Text = "Facturas Rectificativas"
        '
        'Opc_Comprobante
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Comprobante.Appearance = Appearance46
        Me.Opc_Comprobante.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Comprobante.BitAsociado = 0
        Me.Opc_Comprobante.BloquearEdicion = False
        Me.Opc_Comprobante.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Comprobante", True))
        Me.Opc_Comprobante.Location = New System.Drawing.Point(351, 129)
        Me.Opc_Comprobante.Name = "Opc_Comprobante"
        Me.Opc_Comprobante.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Comprobante.TabIndex = 24
        Me.Opc_Comprobante.Text = "Comprobante"
        '
        'Opc_Precio
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Precio.Appearance = Appearance45
        Me.Opc_Precio.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Precio.BitAsociado = 0
        Me.Opc_Precio.BloquearEdicion = False
        Me.Opc_Precio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Precio", True))
        Me.Opc_Precio.Location = New System.Drawing.Point(183, 129)
        Me.Opc_Precio.Name = "Opc_Precio"
        Me.Opc_Precio.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Precio.TabIndex = 23
        Me.Opc_Precio.Text = "Precio 1/5"
        '
        'Opc_Utilidades
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Utilidades.Appearance = Appearance50
        Me.Opc_Utilidades.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Utilidades.BitAsociado = 0
        Me.Opc_Utilidades.BloquearEdicion = False
        Me.Opc_Utilidades.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Utilidades", True))
        Me.Opc_Utilidades.Location = New System.Drawing.Point(183, 103)
        Me.Opc_Utilidades.Name = "Opc_Utilidades"
        Me.Opc_Utilidades.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Utilidades.TabIndex = 22
        Me.Opc_Utilidades.Text = "Utilidades"
        '
        'Opc_AbonoTicket
        '
        Appearance53.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AbonoTicket.Appearance = Appearance53
        Me.Opc_AbonoTicket.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AbonoTicket.BitAsociado = 0
        Me.Opc_AbonoTicket.BloquearEdicion = False
        Me.Opc_AbonoTicket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AbonoTicket", True))
        Me.Opc_AbonoTicket.Location = New System.Drawing.Point(183, 77)
        Me.Opc_AbonoTicket.Name = "Opc_AbonoTicket"
        Me.Opc_AbonoTicket.Size = New System.Drawing.Size(140, 20)
        Me.Opc_AbonoTicket.TabIndex = 21
        Me.Opc_AbonoTicket.Text = "Abono Documento"
        '
        'Opc_RepetirTicket
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_RepetirTicket.Appearance = Appearance56
        Me.Opc_RepetirTicket.BackColor = System.Drawing.Color.Transparent
        Me.Opc_RepetirTicket.BitAsociado = 0
        Me.Opc_RepetirTicket.BloquearEdicion = False
        Me.Opc_RepetirTicket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_RepetirTicket", True))
        Me.Opc_RepetirTicket.Location = New System.Drawing.Point(184, 51)
        Me.Opc_RepetirTicket.Name = "Opc_RepetirTicket"
        Me.Opc_RepetirTicket.Size = New System.Drawing.Size(120, 20)
        Me.Opc_RepetirTicket.TabIndex = 18
        Me.Opc_RepetirTicket.Text = "Repetir Ticket"
        '
        'Opc_TransferenciaPago
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_TransferenciaPago.Appearance = Appearance57
        Me.Opc_TransferenciaPago.BackColor = System.Drawing.Color.Transparent
        Me.Opc_TransferenciaPago.BitAsociado = 0
        Me.Opc_TransferenciaPago.BloquearEdicion = False
        Me.Opc_TransferenciaPago.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_TransferenciaPago", True))
        Me.Opc_TransferenciaPago.Location = New System.Drawing.Point(184, 25)
        Me.Opc_TransferenciaPago.Name = "Opc_TransferenciaPago"
        Me.Opc_TransferenciaPago.Size = New System.Drawing.Size(139, 20)
        Me.Opc_TransferenciaPago.TabIndex = 17
        Me.Opc_TransferenciaPago.Text = "Transferencia Pago"
        '
        'Opc_Cajon
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Cajon.Appearance = Appearance58
        Me.Opc_Cajon.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Cajon.BitAsociado = 0
        Me.Opc_Cajon.BloquearEdicion = False
        Me.Opc_Cajon.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Cajon", True))
        Me.Opc_Cajon.Location = New System.Drawing.Point(184, 155)
        Me.Opc_Cajon.Name = "Opc_Cajon"
        Me.Opc_Cajon.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Cajon.TabIndex = 16
        Me.Opc_Cajon.Text = "Abrir Cajón"
        '
        'Opc_Dto
        '
        Appearance59.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Dto.Appearance = Appearance59
        Me.Opc_Dto.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Dto.BitAsociado = 0
        Me.Opc_Dto.BloquearEdicion = False
        Me.Opc_Dto.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Dto", True))
        Me.Opc_Dto.Location = New System.Drawing.Point(20, 155)
        Me.Opc_Dto.Name = "Opc_Dto"
        Me.Opc_Dto.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Dto.TabIndex = 14
        Me.Opc_Dto.Text = "Dto."
        '
        'Opc_Invitacion
        '
        Appearance60.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Invitacion.Appearance = Appearance60
        Me.Opc_Invitacion.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Invitacion.BitAsociado = 0
        Me.Opc_Invitacion.BloquearEdicion = False
        Me.Opc_Invitacion.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Invitacion", True))
        Me.Opc_Invitacion.Location = New System.Drawing.Point(351, 103)
        Me.Opc_Invitacion.Name = "Opc_Invitacion"
        Me.Opc_Invitacion.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Invitacion.TabIndex = 13
        Me.Opc_Invitacion.Text = "Invitación"
        '
        'Opc_BorrarTicket
        '
        Appearance61.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_BorrarTicket.Appearance = Appearance61
        Me.Opc_BorrarTicket.BackColor = System.Drawing.Color.Transparent
        Me.Opc_BorrarTicket.BitAsociado = 0
        Me.Opc_BorrarTicket.BloquearEdicion = False
        Me.Opc_BorrarTicket.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_BorrarTicket", True))
        Me.Opc_BorrarTicket.Location = New System.Drawing.Point(20, 129)
        Me.Opc_BorrarTicket.Name = "Opc_BorrarTicket"
        Me.Opc_BorrarTicket.Size = New System.Drawing.Size(155, 20)
        Me.Opc_BorrarTicket.TabIndex = 12
        Me.Opc_BorrarTicket.Text = "Borrar Comanda"
        '
        'Opc_TraspasoMesas
        '
        Appearance62.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_TraspasoMesas.Appearance = Appearance62
        Me.Opc_TraspasoMesas.BackColor = System.Drawing.Color.Transparent
        Me.Opc_TraspasoMesas.BitAsociado = 0
        Me.Opc_TraspasoMesas.BloquearEdicion = False
        Me.Opc_TraspasoMesas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_TraspasoMesas", True))
        Me.Opc_TraspasoMesas.Location = New System.Drawing.Point(351, 77)
        Me.Opc_TraspasoMesas.Name = "Opc_TraspasoMesas"
        Me.Opc_TraspasoMesas.Size = New System.Drawing.Size(120, 20)
        Me.Opc_TraspasoMesas.TabIndex = 11
        Me.Opc_TraspasoMesas.Text = "Traspaso Mesas"
        '
        'Opc_TicketsFactura
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_TicketsFactura.Appearance = Appearance3
        Me.Opc_TicketsFactura.BackColor = System.Drawing.Color.Transparent
        Me.Opc_TicketsFactura.BitAsociado = 0
        Me.Opc_TicketsFactura.BloquearEdicion = False
        Me.Opc_TicketsFactura.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_TicketsFactura", True))
        Me.Opc_TicketsFactura.Location = New System.Drawing.Point(20, 103)
        Me.Opc_TicketsFactura.Name = "Opc_TicketsFactura"
        Me.Opc_TicketsFactura.Size = New System.Drawing.Size(139, 20)
        Me.Opc_TicketsFactura.TabIndex = 9
        Me.Opc_TicketsFactura.Text = "Ticket / Factura"
        '
        'Opc_OtrasOpciones
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_OtrasOpciones.Appearance = Appearance34
        Me.Opc_OtrasOpciones.BackColor = System.Drawing.Color.Transparent
        Me.Opc_OtrasOpciones.BitAsociado = 0
        Me.Opc_OtrasOpciones.BloquearEdicion = False
        Me.Opc_OtrasOpciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_OtrasOpciones", True))
        Me.Opc_OtrasOpciones.Location = New System.Drawing.Point(20, 77)
        Me.Opc_OtrasOpciones.Name = "Opc_OtrasOpciones"
        Me.Opc_OtrasOpciones.Size = New System.Drawing.Size(120, 20)
        Me.Opc_OtrasOpciones.TabIndex = 7
        Me.Opc_OtrasOpciones.Text = "Otras Opciones"
        '
        'Opc_DtoLinea
        '
        Appearance39.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_DtoLinea.Appearance = Appearance39
        Me.Opc_DtoLinea.BackColor = System.Drawing.Color.Transparent
        Me.Opc_DtoLinea.BitAsociado = 0
        Me.Opc_DtoLinea.BloquearEdicion = False
        Me.Opc_DtoLinea.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_DtoLinea", True))
        Me.Opc_DtoLinea.Location = New System.Drawing.Point(20, 51)
        Me.Opc_DtoLinea.Name = "Opc_DtoLinea"
        Me.Opc_DtoLinea.Size = New System.Drawing.Size(120, 20)
        Me.Opc_DtoLinea.TabIndex = 3
        Me.Opc_DtoLinea.Text = "Dto. Línea"
        '
        'Opc_AnularLinea
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AnularLinea.Appearance = Appearance40
        Me.Opc_AnularLinea.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AnularLinea.BitAsociado = 0
        Me.Opc_AnularLinea.BloquearEdicion = False
        Me.Opc_AnularLinea.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AnularLinea", True))
        Me.Opc_AnularLinea.Location = New System.Drawing.Point(20, 25)
        Me.Opc_AnularLinea.Name = "Opc_AnularLinea"
        Me.Opc_AnularLinea.Size = New System.Drawing.Size(120, 20)
        Me.Opc_AnularLinea.TabIndex = 1
        Me.Opc_AnularLinea.Text = "Anular Línea"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Supervisor)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(52, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(616, 54)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'Supervisor
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Supervisor.Appearance = Appearance4
        Me.Supervisor.BackColor = System.Drawing.Color.Transparent
        Me.Supervisor.BitAsociado = 0
        Me.Supervisor.BloquearEdicion = False
        Me.Supervisor.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Supervisor", True))
        Me.Supervisor.Location = New System.Drawing.Point(35, 20)
        Me.Supervisor.Name = "Supervisor"
        Me.Supervisor.Size = New System.Drawing.Size(120, 20)
        Me.Supervisor.TabIndex = 3
        Me.Supervisor.Text = "Supervisor"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Opc_RestriccionFechasAsignarCliente)
        Me.GroupBox4.Controls.Add(Me.Opc_VariarPrecioComprobante)
        Me.GroupBox4.Controls.Add(Me.Opc_AnularLineaComandaAparcada)
        Me.GroupBox4.Controls.Add(Me.Opc_VariarUniComprobante)
        Me.GroupBox4.Controls.Add(Me.Opc_VariarUniEnviadasCocina)
        Me.GroupBox4.Controls.Add(Me.Opc_NoBorrar_SiComprobante)
        Me.GroupBox4.Controls.Add(Me.Opc_ModificarPrecio)
        Me.GroupBox4.Controls.Add(Me.Opc_AnularLineaCocina)
        Me.GroupBox4.Controls.Add(Me.Opc_AbonoPorLinea)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(52, 275)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(616, 165)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'Opc_RestriccionFechasAsignarCliente
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_RestriccionFechasAsignarCliente.Appearance = Appearance8
        Me.Opc_RestriccionFechasAsignarCliente.BackColor = System.Drawing.Color.Transparent
        Me.Opc_RestriccionFechasAsignarCliente.BitAsociado = 16
        Me.Opc_RestriccionFechasAsignarCliente.BloquearEdicion = False
        Me.Opc_RestriccionFechasAsignarCliente.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.WaiterBindingSource, "NuevosPermisos", True))
        Me.Opc_RestriccionFechasAsignarCliente.Location = New System.Drawing.Point(280, 98)
        Me.Opc_RestriccionFechasAsignarCliente.Name = "Opc_RestriccionFechasAsignarCliente"
        Me.Opc_RestriccionFechasAsignarCliente.Size = New System.Drawing.Size(314, 20)
        Me.Opc_RestriccionFechasAsignarCliente.TabIndex = 49
        Me.Opc_RestriccionFechasAsignarCliente.Text = "Restringir cambio fecha en asignación de cliente"
        '
        'Opc_VariarPrecioComprobante
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_VariarPrecioComprobante.Appearance = Appearance5
        Me.Opc_VariarPrecioComprobante.BackColor = System.Drawing.Color.Transparent
        Me.Opc_VariarPrecioComprobante.BitAsociado = 0
        Me.Opc_VariarPrecioComprobante.BloquearEdicion = False
        Me.Opc_VariarPrecioComprobante.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_VariarPrecioComprobante", True))
        Me.Opc_VariarPrecioComprobante.Location = New System.Drawing.Point(280, 72)
        Me.Opc_VariarPrecioComprobante.Name = "Opc_VariarPrecioComprobante"
        Me.Opc_VariarPrecioComprobante.Size = New System.Drawing.Size(314, 20)
        Me.Opc_VariarPrecioComprobante.TabIndex = 9
        Me.Opc_VariarPrecioComprobante.Text = "Variar Precio con Emisión de Comprobante"
        '
        'Opc_AnularLineaComandaAparcada
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AnularLineaComandaAparcada.Appearance = Appearance6
        Me.Opc_AnularLineaComandaAparcada.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AnularLineaComandaAparcada.BitAsociado = 0
        Me.Opc_AnularLineaComandaAparcada.BloquearEdicion = False
        Me.Opc_AnularLineaComandaAparcada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AnularLineaComandaAparcada", True))
        Me.Opc_AnularLineaComandaAparcada.Location = New System.Drawing.Point(20, 100)
        Me.Opc_AnularLineaComandaAparcada.Name = "Opc_AnularLineaComandaAparcada"
        Me.Opc_AnularLineaComandaAparcada.Size = New System.Drawing.Size(267, 20)
        Me.Opc_AnularLineaComandaAparcada.TabIndex = 8
        Me.Opc_AnularLineaComandaAparcada.Text = "Anular Línea de Comanda Aparcada"
        '
        'Opc_VariarUniComprobante
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_VariarUniComprobante.Appearance = Appearance7
        Me.Opc_VariarUniComprobante.BackColor = System.Drawing.Color.Transparent
        Me.Opc_VariarUniComprobante.BitAsociado = 0
        Me.Opc_VariarUniComprobante.BloquearEdicion = False
        Me.Opc_VariarUniComprobante.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_VariarUniComprobante", True))
        Me.Opc_VariarUniComprobante.Location = New System.Drawing.Point(280, 46)
        Me.Opc_VariarUniComprobante.Name = "Opc_VariarUniComprobante"
        Me.Opc_VariarUniComprobante.Size = New System.Drawing.Size(306, 20)
        Me.Opc_VariarUniComprobante.TabIndex = 7
        Me.Opc_VariarUniComprobante.Text = "Variar Unidades con Emisión de Comprobante"
        '
        'Opc_VariarUniEnviadasCocina
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_VariarUniEnviadasCocina.Appearance = Appearance9
        Me.Opc_VariarUniEnviadasCocina.BackColor = System.Drawing.Color.Transparent
        Me.Opc_VariarUniEnviadasCocina.BitAsociado = 0
        Me.Opc_VariarUniEnviadasCocina.BloquearEdicion = False
        Me.Opc_VariarUniEnviadasCocina.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_VariarUniEnviadasCocina", True))
        Me.Opc_VariarUniEnviadasCocina.Location = New System.Drawing.Point(20, 74)
        Me.Opc_VariarUniEnviadasCocina.Name = "Opc_VariarUniEnviadasCocina"
        Me.Opc_VariarUniEnviadasCocina.Size = New System.Drawing.Size(267, 20)
        Me.Opc_VariarUniEnviadasCocina.TabIndex = 5
        Me.Opc_VariarUniEnviadasCocina.Text = "Variar Unidades Enviadas a Cocina"
        '
        'Opc_NoBorrar_SiComprobante
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_NoBorrar_SiComprobante.Appearance = Appearance10
        Me.Opc_NoBorrar_SiComprobante.BackColor = System.Drawing.Color.Transparent
        Me.Opc_NoBorrar_SiComprobante.BitAsociado = 0
        Me.Opc_NoBorrar_SiComprobante.BloquearEdicion = False
        Me.Opc_NoBorrar_SiComprobante.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_NoBorrar_SiComprobante", True))
        Me.Opc_NoBorrar_SiComprobante.Location = New System.Drawing.Point(280, 20)
        Me.Opc_NoBorrar_SiComprobante.Name = "Opc_NoBorrar_SiComprobante"
        Me.Opc_NoBorrar_SiComprobante.Size = New System.Drawing.Size(285, 20)
        Me.Opc_NoBorrar_SiComprobante.TabIndex = 4
        Me.Opc_NoBorrar_SiComprobante.Text = "Anular Línea con Emisión de Comprobante"
        '
        'Opc_ModificarPrecio
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.Opc_ModificarPrecio.Appearance = Appearance11
        Me.Opc_ModificarPrecio.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ModificarPrecio.BitAsociado = 0
        Me.Opc_ModificarPrecio.BloquearEdicion = False
        Me.Opc_ModificarPrecio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ModificarPrecio", True))
        Me.Opc_ModificarPrecio.Location = New System.Drawing.Point(20, 126)
        Me.Opc_ModificarPrecio.Name = "Opc_ModificarPrecio"
        Me.Opc_ModificarPrecio.Size = New System.Drawing.Size(157, 20)
        Me.Opc_ModificarPrecio.TabIndex = 3
        Me.Opc_ModificarPrecio.Text = "Modificar Precio Tpv"
        '
        'Opc_AnularLineaCocina
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AnularLineaCocina.Appearance = Appearance12
        Me.Opc_AnularLineaCocina.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AnularLineaCocina.BitAsociado = 0
        Me.Opc_AnularLineaCocina.BloquearEdicion = False
        Me.Opc_AnularLineaCocina.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AnularLineaCocina", True))
        Me.Opc_AnularLineaCocina.Location = New System.Drawing.Point(20, 48)
        Me.Opc_AnularLineaCocina.Name = "Opc_AnularLineaCocina"
        Me.Opc_AnularLineaCocina.Size = New System.Drawing.Size(251, 20)
        Me.Opc_AnularLineaCocina.TabIndex = 2
        Me.Opc_AnularLineaCocina.Text = "Anular Línea Enviada a Cocina"
        '
        'Opc_AbonoPorLinea
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AbonoPorLinea.Appearance = Appearance48
        Me.Opc_AbonoPorLinea.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AbonoPorLinea.BitAsociado = 0
        Me.Opc_AbonoPorLinea.BloquearEdicion = False
        Me.Opc_AbonoPorLinea.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AbonoPorLinea", True))
        Me.Opc_AbonoPorLinea.Location = New System.Drawing.Point(20, 20)
        Me.Opc_AbonoPorLinea.Name = "Opc_AbonoPorLinea"
        Me.Opc_AbonoPorLinea.Size = New System.Drawing.Size(242, 20)
        Me.Opc_AbonoPorLinea.TabIndex = 1
        Me.Opc_AbonoPorLinea.Text = "Abono por Línea Tpv"
        '
        'CashAccessTabPage
        '
        Me.CashAccessTabPage.Controls.Add(Me.GroupBox6)
        Me.CashAccessTabPage.Location = New System.Drawing.Point(1, 23)
        Me.CashAccessTabPage.Name = "UltraTabPageControl4"
        Me.CashAccessTabPage.Size = New System.Drawing.Size(727, 457)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Opc_ReimpresionCierre)
        Me.GroupBox6.Controls.Add(Me.Opc_ReabrirTurnos)
        Me.GroupBox6.Controls.Add(Me.Opc_ModifArqueoUnaVez)
        Me.GroupBox6.Controls.Add(Me.Opc_InformesAutomaticos)
        Me.GroupBox6.Controls.Add(Me.Opc_CajonEnCaja)
        Me.GroupBox6.Controls.Add(Me.Opc_AnularApunte)
        Me.GroupBox6.Controls.Add(Me.Opc_Deposito)
        Me.GroupBox6.Controls.Add(Me.Opc_ConceptosCaja)
        Me.GroupBox6.Controls.Add(Me.Opc_ConfInformesAut)
        Me.GroupBox6.Controls.Add(Me.Opc_CerrarDia)
        Me.GroupBox6.Controls.Add(Me.Opc_CerrarTurno)
        Me.GroupBox6.Controls.Add(Me.Opc_ImpArqueoUnaSolaVez)
        Me.GroupBox6.Controls.Add(Me.Opc_ImpArqueoSimple)
        Me.GroupBox6.Controls.Add(Me.Opc_ImpArqueoGeneral)
        Me.GroupBox6.Controls.Add(Me.Opc_ImpArqueoCiego)
        Me.GroupBox6.Controls.Add(Me.Opc_Arqueo)
        Me.GroupBox6.Controls.Add(Me.Opc_Cierres)
        Me.GroupBox6.Controls.Add(Me.Opc_ApuntesCaja)
        Me.GroupBox6.Controls.Add(Me.Opc_ConsultaDocumentos)
        Me.GroupBox6.Controls.Add(Me.Opc_Informes)
        Me.GroupBox6.Controls.Add(Me.Opc_VerBorrarCaja)
        Me.GroupBox6.Controls.Add(Me.Opc_Caja)
        Me.GroupBox6.Controls.Add(Me.Opc_Cobros)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(69, 39)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(596, 375)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Opc_ReimpresionCierre
        '
        Appearance63.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ReimpresionCierre.Appearance = Appearance63
        Me.Opc_ReimpresionCierre.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ReimpresionCierre.BitAsociado = 11
        Me.Opc_ReimpresionCierre.BloquearEdicion = False
        Me.Opc_ReimpresionCierre.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.WaiterBindingSource, "NuevosPermisos", True))
        Me.Opc_ReimpresionCierre.Location = New System.Drawing.Point(294, 295)
        Me.Opc_ReimpresionCierre.Name = "Opc_ReimpresionCierre"
        Me.Opc_ReimpresionCierre.Size = New System.Drawing.Size(200, 20)
        Me.Opc_ReimpresionCierre.TabIndex = 47
        Me.Opc_ReimpresionCierre.Text = "Reimpresión Cierre de Caja"
        '
        'Opc_ReabrirTurnos
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ReabrirTurnos.Appearance = Appearance44
        Me.Opc_ReabrirTurnos.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ReabrirTurnos.BitAsociado = 0
        Me.Opc_ReabrirTurnos.BloquearEdicion = False
        Me.Opc_ReabrirTurnos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ReabrirTurnos", True))
        Me.Opc_ReabrirTurnos.Location = New System.Drawing.Point(38, 321)
        Me.Opc_ReabrirTurnos.Name = "Opc_ReabrirTurnos"
        Me.Opc_ReabrirTurnos.Size = New System.Drawing.Size(180, 20)
        Me.Opc_ReabrirTurnos.TabIndex = 45
        Me.Opc_ReabrirTurnos.Text = "Reapertura de Turnos"
        '
        'Opc_ModifArqueoUnaVez
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ModifArqueoUnaVez.Appearance = Appearance49
        Me.Opc_ModifArqueoUnaVez.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ModifArqueoUnaVez.BitAsociado = 0
        Me.Opc_ModifArqueoUnaVez.BloquearEdicion = False
        Me.Opc_ModifArqueoUnaVez.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ModifArqueoUnaVez", True))
        Me.Opc_ModifArqueoUnaVez.Location = New System.Drawing.Point(294, 161)
        Me.Opc_ModifArqueoUnaVez.Name = "Opc_ModifArqueoUnaVez"
        Me.Opc_ModifArqueoUnaVez.Size = New System.Drawing.Size(258, 20)
        Me.Opc_ModifArqueoUnaVez.TabIndex = 44
        Me.Opc_ModifArqueoUnaVez.Text = "Modificar Arqueos ya Efectuados"
        '
        'Opc_InformesAutomaticos
        '
        Me.Opc_InformesAutomaticos.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.WaiterBindingSource, "Opc_InformesAutomaticos", True))
        Me.Opc_InformesAutomaticos.Location = New System.Drawing.Point(38, 135)
        Me.Opc_InformesAutomaticos.Name = "Opc_InformesAutomaticos"
        Me.Opc_InformesAutomaticos.Size = New System.Drawing.Size(219, 24)
        Me.Opc_InformesAutomaticos.TabIndex = 43
        Me.Opc_InformesAutomaticos.Text = "Informes Automáticos"
        '
        'Opc_CajonEnCaja
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_CajonEnCaja.Appearance = Appearance42
        Me.Opc_CajonEnCaja.BackColor = System.Drawing.Color.Transparent
        Me.Opc_CajonEnCaja.BitAsociado = 0
        Me.Opc_CajonEnCaja.BloquearEdicion = False
        Me.Opc_CajonEnCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_CajonEnCaja", True))
        Me.Opc_CajonEnCaja.Location = New System.Drawing.Point(38, 295)
        Me.Opc_CajonEnCaja.Name = "Opc_CajonEnCaja"
        Me.Opc_CajonEnCaja.Size = New System.Drawing.Size(171, 20)
        Me.Opc_CajonEnCaja.TabIndex = 38
        Me.Opc_CajonEnCaja.Text = "Abrir Cajón en Caja"
        '
        'Opc_AnularApunte
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_AnularApunte.Appearance = Appearance43
        Me.Opc_AnularApunte.BackColor = System.Drawing.Color.Transparent
        Me.Opc_AnularApunte.BitAsociado = 0
        Me.Opc_AnularApunte.BloquearEdicion = False
        Me.Opc_AnularApunte.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_AnularApunte", True))
        Me.Opc_AnularApunte.Location = New System.Drawing.Point(38, 217)
        Me.Opc_AnularApunte.Name = "Opc_AnularApunte"
        Me.Opc_AnularApunte.Size = New System.Drawing.Size(120, 20)
        Me.Opc_AnularApunte.TabIndex = 37
        Me.Opc_AnularApunte.Text = "Anular Apuntes"
        '
        'Opc_Deposito
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Deposito.Appearance = Appearance47
        Me.Opc_Deposito.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Deposito.BitAsociado = 0
        Me.Opc_Deposito.BloquearEdicion = False
        Me.Opc_Deposito.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Deposito", True))
        Me.Opc_Deposito.Location = New System.Drawing.Point(294, 269)
        Me.Opc_Deposito.Name = "Opc_Deposito"
        Me.Opc_Deposito.Size = New System.Drawing.Size(269, 20)
        Me.Opc_Deposito.TabIndex = 36
        Me.Opc_Deposito.Text = "Modificar Depósito / Cambio"
        '
        'Opc_ConceptosCaja
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ConceptosCaja.Appearance = Appearance13
        Me.Opc_ConceptosCaja.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ConceptosCaja.BitAsociado = 0
        Me.Opc_ConceptosCaja.BloquearEdicion = False
        Me.Opc_ConceptosCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ConceptosCaja", True))
        Me.Opc_ConceptosCaja.Location = New System.Drawing.Point(294, 31)
        Me.Opc_ConceptosCaja.Name = "Opc_ConceptosCaja"
        Me.Opc_ConceptosCaja.Size = New System.Drawing.Size(219, 20)
        Me.Opc_ConceptosCaja.TabIndex = 35
        Me.Opc_ConceptosCaja.Text = "Conceptos Apuntes de Caja"
        '
        'Opc_ConfInformesAut
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ConfInformesAut.Appearance = Appearance51
        Me.Opc_ConfInformesAut.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ConfInformesAut.BitAsociado = 0
        Me.Opc_ConfInformesAut.BloquearEdicion = False
        Me.Opc_ConfInformesAut.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ConfInformesAut", True))
        Me.Opc_ConfInformesAut.Location = New System.Drawing.Point(294, 243)
        Me.Opc_ConfInformesAut.Name = "Opc_ConfInformesAut"
        Me.Opc_ConfInformesAut.Size = New System.Drawing.Size(253, 20)
        Me.Opc_ConfInformesAut.TabIndex = 33
        Me.Opc_ConfInformesAut.Text = "Configuración Informes Automáticos"
        '
        'Opc_CerrarDia
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_CerrarDia.Appearance = Appearance52
        Me.Opc_CerrarDia.BackColor = System.Drawing.Color.Transparent
        Me.Opc_CerrarDia.BitAsociado = 0
        Me.Opc_CerrarDia.BloquearEdicion = False
        Me.Opc_CerrarDia.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_CerrarDia", True))
        Me.Opc_CerrarDia.Location = New System.Drawing.Point(294, 217)
        Me.Opc_CerrarDia.Name = "Opc_CerrarDia"
        Me.Opc_CerrarDia.Size = New System.Drawing.Size(120, 20)
        Me.Opc_CerrarDia.TabIndex = 32
        Me.Opc_CerrarDia.Text = "Cerrar Día"
        '
        'Opc_CerrarTurno
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_CerrarTurno.Appearance = Appearance14
        Me.Opc_CerrarTurno.BackColor = System.Drawing.Color.Transparent
        Me.Opc_CerrarTurno.BitAsociado = 0
        Me.Opc_CerrarTurno.BloquearEdicion = False
        Me.Opc_CerrarTurno.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_CerrarTurno", True))
        Me.Opc_CerrarTurno.Location = New System.Drawing.Point(294, 191)
        Me.Opc_CerrarTurno.Name = "Opc_CerrarTurno"
        Me.Opc_CerrarTurno.Size = New System.Drawing.Size(120, 20)
        Me.Opc_CerrarTurno.TabIndex = 31
        Me.Opc_CerrarTurno.Text = "Cerrar Turno"
        '
        'Opc_ImpArqueoUnaSolaVez
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoUnaSolaVez.Appearance = Appearance15
        Me.Opc_ImpArqueoUnaSolaVez.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoUnaSolaVez.BitAsociado = 0
        Me.Opc_ImpArqueoUnaSolaVez.BloquearEdicion = False
        Me.Opc_ImpArqueoUnaSolaVez.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ImpArqueoUnaSolaVez", True))
        Me.Opc_ImpArqueoUnaSolaVez.Location = New System.Drawing.Point(294, 135)
        Me.Opc_ImpArqueoUnaSolaVez.Name = "Opc_ImpArqueoUnaSolaVez"
        Me.Opc_ImpArqueoUnaSolaVez.Size = New System.Drawing.Size(332, 20)
        Me.Opc_ImpArqueoUnaSolaVez.TabIndex = 30
        Me.Opc_ImpArqueoUnaSolaVez.Text = "Imprimir Arqueo 1 sola vez en Cierres"
        '
        'Opc_ImpArqueoSimple
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoSimple.Appearance = Appearance16
        Me.Opc_ImpArqueoSimple.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoSimple.BitAsociado = 0
        Me.Opc_ImpArqueoSimple.BloquearEdicion = False
        Me.Opc_ImpArqueoSimple.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ImpArqueoSimple", True))
        Me.Opc_ImpArqueoSimple.Location = New System.Drawing.Point(294, 109)
        Me.Opc_ImpArqueoSimple.Name = "Opc_ImpArqueoSimple"
        Me.Opc_ImpArqueoSimple.Size = New System.Drawing.Size(180, 20)
        Me.Opc_ImpArqueoSimple.TabIndex = 29
        Me.Opc_ImpArqueoSimple.Text = "Imprimir Arqueo Simple"
        '
        'Opc_ImpArqueoGeneral
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoGeneral.Appearance = Appearance17
        Me.Opc_ImpArqueoGeneral.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoGeneral.BitAsociado = 0
        Me.Opc_ImpArqueoGeneral.BloquearEdicion = False
        Me.Opc_ImpArqueoGeneral.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ImpArqueoGeneral", True))
        Me.Opc_ImpArqueoGeneral.Location = New System.Drawing.Point(294, 83)
        Me.Opc_ImpArqueoGeneral.Name = "Opc_ImpArqueoGeneral"
        Me.Opc_ImpArqueoGeneral.Size = New System.Drawing.Size(187, 20)
        Me.Opc_ImpArqueoGeneral.TabIndex = 28
        Me.Opc_ImpArqueoGeneral.Text = "Imprimir Arqueo General"
        '
        'Opc_ImpArqueoCiego
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoCiego.Appearance = Appearance18
        Me.Opc_ImpArqueoCiego.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ImpArqueoCiego.BitAsociado = 0
        Me.Opc_ImpArqueoCiego.BloquearEdicion = False
        Me.Opc_ImpArqueoCiego.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ImpArqueoCiego", True))
        Me.Opc_ImpArqueoCiego.Location = New System.Drawing.Point(294, 57)
        Me.Opc_ImpArqueoCiego.Name = "Opc_ImpArqueoCiego"
        Me.Opc_ImpArqueoCiego.Size = New System.Drawing.Size(187, 20)
        Me.Opc_ImpArqueoCiego.TabIndex = 27
        Me.Opc_ImpArqueoCiego.Text = "Imprimir Arqueo Ciego"
        '
        'Opc_Arqueo
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Arqueo.Appearance = Appearance20
        Me.Opc_Arqueo.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Arqueo.BitAsociado = 0
        Me.Opc_Arqueo.BloquearEdicion = False
        Me.Opc_Arqueo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Arqueo", True))
        Me.Opc_Arqueo.Location = New System.Drawing.Point(38, 269)
        Me.Opc_Arqueo.Name = "Opc_Arqueo"
        Me.Opc_Arqueo.Size = New System.Drawing.Size(180, 20)
        Me.Opc_Arqueo.TabIndex = 26
        Me.Opc_Arqueo.Text = "Arqueo de Caja"
        '
        'Opc_Cierres
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Cierres.Appearance = Appearance21
        Me.Opc_Cierres.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Cierres.BitAsociado = 0
        Me.Opc_Cierres.BloquearEdicion = False
        Me.Opc_Cierres.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Cierres", True))
        Me.Opc_Cierres.Location = New System.Drawing.Point(38, 243)
        Me.Opc_Cierres.Name = "Opc_Cierres"
        Me.Opc_Cierres.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Cierres.TabIndex = 25
        Me.Opc_Cierres.Text = "Cierres"
        '
        'Opc_ApuntesCaja
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ApuntesCaja.Appearance = Appearance22
        Me.Opc_ApuntesCaja.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ApuntesCaja.BitAsociado = 0
        Me.Opc_ApuntesCaja.BloquearEdicion = False
        Me.Opc_ApuntesCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ApuntesCaja", True))
        Me.Opc_ApuntesCaja.Location = New System.Drawing.Point(38, 191)
        Me.Opc_ApuntesCaja.Name = "Opc_ApuntesCaja"
        Me.Opc_ApuntesCaja.Size = New System.Drawing.Size(236, 20)
        Me.Opc_ApuntesCaja.TabIndex = 24
        Me.Opc_ApuntesCaja.Text = "Entrada Apuntes"
        '
        'Opc_ConsultaDocumentos
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_ConsultaDocumentos.Appearance = Appearance23
        Me.Opc_ConsultaDocumentos.BackColor = System.Drawing.Color.Transparent
        Me.Opc_ConsultaDocumentos.BitAsociado = 0
        Me.Opc_ConsultaDocumentos.BloquearEdicion = False
        Me.Opc_ConsultaDocumentos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_ConsultaDocumentos", True))
        Me.Opc_ConsultaDocumentos.Location = New System.Drawing.Point(38, 165)
        Me.Opc_ConsultaDocumentos.Name = "Opc_ConsultaDocumentos"
        Me.Opc_ConsultaDocumentos.Size = New System.Drawing.Size(236, 20)
        Me.Opc_ConsultaDocumentos.TabIndex = 23
        Me.Opc_ConsultaDocumentos.Text = "Consulta Documentos"
        '
        'Opc_Informes
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Informes.Appearance = Appearance24
        Me.Opc_Informes.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Informes.BitAsociado = 0
        Me.Opc_Informes.BloquearEdicion = False
        Me.Opc_Informes.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Informes", True))
        Me.Opc_Informes.Location = New System.Drawing.Point(38, 109)
        Me.Opc_Informes.Name = "Opc_Informes"
        Me.Opc_Informes.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Informes.TabIndex = 22
        Me.Opc_Informes.Text = "Informes"
        '
        'Opc_VerBorrarCaja
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_VerBorrarCaja.Appearance = Appearance25
        Me.Opc_VerBorrarCaja.BackColor = System.Drawing.Color.Transparent
        Me.Opc_VerBorrarCaja.BitAsociado = 0
        Me.Opc_VerBorrarCaja.BloquearEdicion = False
        Me.Opc_VerBorrarCaja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_VerBorrarCaja", True))
        Me.Opc_VerBorrarCaja.Location = New System.Drawing.Point(38, 83)
        Me.Opc_VerBorrarCaja.Name = "Opc_VerBorrarCaja"
        Me.Opc_VerBorrarCaja.Size = New System.Drawing.Size(139, 20)
        Me.Opc_VerBorrarCaja.TabIndex = 21
        Me.Opc_VerBorrarCaja.Text = "Ver Totales Caja"
        '
        'Opc_Caja
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Caja.Appearance = Appearance26
        Me.Opc_Caja.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Caja.BitAsociado = 0
        Me.Opc_Caja.BloquearEdicion = False
        Me.Opc_Caja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Caja", True))
        Me.Opc_Caja.Location = New System.Drawing.Point(38, 58)
        Me.Opc_Caja.Name = "Opc_Caja"
        Me.Opc_Caja.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Caja.TabIndex = 20
        Me.Opc_Caja.Text = "Caja"
        '
        'Opc_Cobros
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Opc_Cobros.Appearance = Appearance27
        Me.Opc_Cobros.BackColor = System.Drawing.Color.Transparent
        Me.Opc_Cobros.BitAsociado = 0
        Me.Opc_Cobros.BloquearEdicion = False
        Me.Opc_Cobros.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.WaiterBindingSource, "Opc_Cobros", True))
        Me.Opc_Cobros.Location = New System.Drawing.Point(38, 31)
        Me.Opc_Cobros.Name = "Opc_Cobros"
        Me.Opc_Cobros.Size = New System.Drawing.Size(120, 20)
        Me.Opc_Cobros.TabIndex = 6
        Me.Opc_Cobros.Text = "Cobros"
        '
        'PermissionsBindingSource
        '
        Me.PermissionsBindingSource.DataMember = "FK_Camareros_AccesoInformes_Camareros"
        Me.PermissionsBindingSource.DataSource = Me.WaiterBindingSource
        '
        'MainTabControl
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance28
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance29.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance29
        Appearance41.BackColor = System.Drawing.Color.White
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance41.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance41.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance41.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance41
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.AccessOptionsTabPage)
        Me.MainTabControl.Controls.Add(Me.CashAccessTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(11, 46)
        Me.MainTabControl.Name = "MenuGeneral"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(731, 483)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab3.TabPage = Me.AccessOptionsTabPage
        UltraTab3.Text = "Acc. a Opciones Tpv"
        UltraTab2.TabPage = Me.CashAccessTabPage
        UltraTab2.Text = "Acc. Caja y Cierres"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab3, UltraTab2})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(727, 457)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyAccessButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 539)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(753, 25)
        Me.BottomToolStrip.TabIndex = 32
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'CopyAccessButton
        '
        Me.CopyAccessButton.Image = My.Resources.Resources.ypy
        Me.CopyAccessButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CopyAccessButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyAccessButton.Name = "CopiarAccesos"
        Me.CopyAccessButton.Size = New System.Drawing.Size(187, 22)
        Me.CopyAccessButton.Text = "Copiar Configuración Accesos"
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(25, 307)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(105, 19)
        Me.ObservacionesLabel.TabIndex = 461
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WaiterBindingSource, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(192, 305)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(486, 104)
        Me.Observaciones.TabIndex = 462
        '
        'FormCamarerosLite
        '
        Me.ClientSize = New System.Drawing.Size(753, 564)
        Me.Name = "FormCamarerosLite"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaiterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WaiterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Fijo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel_Movil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Mail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessOptionsTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.CashAccessTabPage.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.PermissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WaiterDataSet As CapaDatos.DsCamareros
    Friend WithEvents WaiterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblNombre As System.Windows.Forms.Label
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblDireccion As System.Windows.Forms.Label
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblCodigo_Postal As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblPoblacion As System.Windows.Forms.Label
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNif As System.Windows.Forms.Label
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Fijo As System.Windows.Forms.Label
    Friend WithEvents Tel_Fijo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblTel_Movil As System.Windows.Forms.Label
    Friend WithEvents Tel_Movil As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblE_Mail As System.Windows.Forms.Label
    Friend WithEvents E_Mail As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PassWordTitleLabel As System.Windows.Forms.Label
    Friend WithEvents Activar_PassWord As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Zurdo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TownMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PassWord As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AccessOptionsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Opc_TransferenciaPago As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Cajon As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Dto As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Invitacion As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_BorrarTicket As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_TraspasoMesas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_TicketsFactura As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_OtrasOpciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_DtoLinea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AnularLinea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Precio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Utilidades As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AbonoTicket As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_RepetirTicket As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Comprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Opc_ModificarPrecio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AnularLineaCocina As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AbonoPorLinea As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CashAccessTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Opc_Caja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Cobros As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Arqueo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Cierres As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ApuntesCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ConsultaDocumentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Informes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_VerBorrarCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ConceptosCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ConfInformesAut As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_CerrarDia As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_CerrarTurno As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ImpArqueoUnaSolaVez As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ImpArqueoSimple As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ImpArqueoGeneral As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ImpArqueoCiego As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents CopyAccessButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Opc_Deposito As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_CajonEnCaja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AnularApunte As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_Fra_Rectificativas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_NoBorrar_SiComprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Supervisor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PermissionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Opc_InformesAutomaticos As System.Windows.Forms.CheckBox
    Friend WithEvents Opc_ModifArqueoUnaVez As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_VariarUniComprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_VariarUniEnviadasCocina As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AnularLineaComandaAparcada As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_VariarPrecioComprobante As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ReabrirTurnos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ModificarClientes As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_ReimpresionCierre As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_AsignarCliente As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Opc_RestriccionFechasAsignarCliente As CapaUtil.TellaNoEditorCheck
    Friend WithEvents LblPassword As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ModifyPasswordButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
End Class
