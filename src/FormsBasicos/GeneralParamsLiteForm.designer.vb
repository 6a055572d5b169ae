<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralParamsLiteForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ImporteMaximoFacturarComanda = New CapaUtil.TellaNoEditorNumerico()
        Me.ParamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParamDataSet = New CapaDatos.DsParamGenerales()
        Me.UnitDecimalsLabel = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Nombre_Impuesto_Largo = New CapaUtil.TellaNoEditorTexto()
        Me.Num_Decimales_Unidades_Venta = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNombre_Impuesto_Corto = New System.Windows.Forms.Label()
        Me.PriceDecimalsLabel = New System.Windows.Forms.Label()
        Me.Num_Decimales_Precio_Venta = New CapaUtil.TellaNoEditorNumerico()
        Me.Nombre_Impuesto_Corto = New CapaUtil.TellaNoEditorTexto()
        Me.LongTaxNameLabel = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Numero_Cocina = New CapaUtil.TellaNoEditorNumerico()
        Me.KitchenNumberLabel = New System.Windows.Forms.Label()
        Me.LblDigitos_Numero_Cocina = New System.Windows.Forms.Label()
        Me.Digitos_Numero_Cocina = New CapaUtil.TellaNoEditorNumerico()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Opcion_Buscador = New CapaUtil.TellaNoEditorOption()
        Me.CloseDayGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Al_Cerrar_Dia_Sin_TurnoLabel = New System.Windows.Forms.Label()
        Me.Al_Cerrar_Dia_Sin_Turno = New CapaUtil.TellaNoEditorOption()
        Me.Al_Cerrar_Dia_Con_TurnoLabel = New System.Windows.Forms.Label()
        Me.Al_Cerrar_Dia_Con_Turno = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.SellerNifEditor = New CapaUtil.TellaNoEditorTexto()
        Me.lblNifDefectoVendedor = New System.Windows.Forms.Label()
        Me.ControlFiscalTipo = New CapaUtil.TellaNoEditorCombo()
        Me.ControlFiscalActivo = New CapaUtil.TellaNoEditorCheck()
        Me.EnPlus_HeredarColorDepar = New CapaUtil.TellaNoEditorCheck()
        Me.NumberingTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.AbonosFollowUpCheck = New CapaUtil.TellaNoEditorCheck()
        Me.GroupedDocumentsBySerieCheck = New CapaUtil.TellaNoEditorCheck()
        Me.DocumentsBySerieCheck = New CapaUtil.TellaNoEditorCheck()
        Me.InfDepartamentos_Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.Proporciones = New CapaUtil.TellaNoEditorCheck()
        Me.Resumen_Diario = New CapaUtil.TellaNoEditorCheck()
        Me.Plus_Descuentos = New CapaUtil.TellaNoEditorCheck()
        Me.Descuentos = New CapaUtil.TellaNoEditorCheck()
        Me.Articulos_Horas = New CapaUtil.TellaNoEditorCheck()
        Me.Detalle_Horas = New CapaUtil.TellaNoEditorCheck()
        Me.Abonos_Documentos = New CapaUtil.TellaNoEditorCheck()
        Me.UncheckAllButton = New System.Windows.Forms.Button()
        Me.CheckAllButton = New System.Windows.Forms.Button()
        Me.Facturas_Rectificativas = New CapaUtil.TellaNoEditorCheck()
        Me.Caja_Por_Conceptos = New CapaUtil.TellaNoEditorCheck()
        Me.Anulaciones_Mesas = New CapaUtil.TellaNoEditorCheck()
        Me.Combinados = New CapaUtil.TellaNoEditorCheck()
        Me.InfAbc_Plus = New CapaUtil.TellaNoEditorCheck()
        Me.Tickets_Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.InfPlus_Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.Resumen_Iva = New CapaUtil.TellaNoEditorCheck()
        Me.Invitaciones_Mesas = New CapaUtil.TellaNoEditorCheck()
        Me.Invitaciones = New CapaUtil.TellaNoEditorCheck()
        Me.Abonos = New CapaUtil.TellaNoEditorCheck()
        Me.Arqueo_Caja = New CapaUtil.TellaNoEditorCheck()
        Me.Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.Anulaciones = New CapaUtil.TellaNoEditorCheck()
        Me.Horas = New CapaUtil.TellaNoEditorCheck()
        Me.InfPlus_Depar_General = New CapaUtil.TellaNoEditorCheck()
        Me.InfPlus_General = New CapaUtil.TellaNoEditorCheck()
        Me.InfDepar_General = New CapaUtil.TellaNoEditorCheck()
        Me.Tickets_Mesas = New CapaUtil.TellaNoEditorCheck()
        Me.Tickets_Barra = New CapaUtil.TellaNoEditorCheck()
        Me.Apuntes_Caja = New CapaUtil.TellaNoEditorCheck()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Departamentos_Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.IvaAbonos = New CapaUtil.TellaNoEditorCheck()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Plus_Depar_General = New CapaUtil.TellaNoEditorCheck()
        Me.Plus_General = New CapaUtil.TellaNoEditorCheck()
        Me.Departamentos_General = New CapaUtil.TellaNoEditorCheck()
        Me.Plus_Empleados = New CapaUtil.TellaNoEditorCheck()
        Me.Abc_Plus = New CapaUtil.TellaNoEditorCheck()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ImporteMaximoFacturarComanda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Impuesto_Largo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Decimales_Unidades_Venta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Decimales_Precio_Venta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Impuesto_Corto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Numero_Cocina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Digitos_Numero_Cocina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.Opcion_Buscador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CloseDayGroupBox.SuspendLayout()
        CType(Me.Al_Cerrar_Dia_Sin_Turno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Al_Cerrar_Dia_Con_Turno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.SellerNifEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ControlFiscalTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NumberingTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(908, 519)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox6)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox28)
        Me.UltraTabPageControl1.Controls.Add(Me.CloseDayGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox7)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(891, 436)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ImporteMaximoFacturarComanda)
        Me.GroupBox2.Controls.Add(Me.UnitDecimalsLabel)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Nombre_Impuesto_Largo)
        Me.GroupBox2.Controls.Add(Me.Num_Decimales_Unidades_Venta)
        Me.GroupBox2.Controls.Add(Me.LblNombre_Impuesto_Corto)
        Me.GroupBox2.Controls.Add(Me.PriceDecimalsLabel)
        Me.GroupBox2.Controls.Add(Me.Num_Decimales_Precio_Venta)
        Me.GroupBox2.Controls.Add(Me.Nombre_Impuesto_Corto)
        Me.GroupBox2.Controls.Add(Me.LongTaxNameLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 212)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(501, 214)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        '
        'ImporteMaximoFacturarComanda
        '
        Me.ImporteMaximoFacturarComanda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "ImporteMaximoFacturarComanda", True))
        Me.ImporteMaximoFacturarComanda.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ImporteMaximoFacturarComanda.Location = New System.Drawing.Point(220, 171)
        Me.ImporteMaximoFacturarComanda.Name = "ImporteMaximoFacturarComanda"
        Me.ImporteMaximoFacturarComanda.Size = New System.Drawing.Size(100, 22)
        Me.ImporteMaximoFacturarComanda.TabIndex = 12
        Me.ImporteMaximoFacturarComanda.Value = Nothing
        '
        'ParamBindingSource
        '
        Me.ParamBindingSource.DataMember = "ParamGenerales"
        Me.ParamBindingSource.DataSource = Me.ParamDataSet
        '
        'ParamDataSet
        '
        Me.ParamDataSet.DataSetName = "DsParamGenerales"
        Me.ParamDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitDecimalsLabel
        '
        Me.UnitDecimalsLabel.AutoSize = True
        Me.UnitDecimalsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitDecimalsLabel.Location = New System.Drawing.Point(15, 130)
        Me.UnitDecimalsLabel.Name = "Num_Decimales_Unidades_VentaLabel"
        Me.UnitDecimalsLabel.Size = New System.Drawing.Size(245, 15)
        Me.UnitDecimalsLabel.TabIndex = 2
        Me.UnitDecimalsLabel.Text = "Núm. Decimales Unidades de Venta (0 a 3)"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(15, 175)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(183, 20)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Importe Máximo en Comandas"
        '
        'Nombre_Impuesto_Largo
        '
        Me.Nombre_Impuesto_Largo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Nombre_Impuesto_Largo", True))
        Me.Nombre_Impuesto_Largo.Location = New System.Drawing.Point(220, 23)
        Me.Nombre_Impuesto_Largo.Name = "Nombre_Impuesto_Largo"
        Me.Nombre_Impuesto_Largo.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Impuesto_Largo.TabIndex = 4
        '
        'Num_Decimales_Unidades_Venta
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.Num_Decimales_Unidades_Venta.Appearance = Appearance1
        Me.Num_Decimales_Unidades_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Num_Decimales_Unidades_Venta", True))
        Me.Num_Decimales_Unidades_Venta.Location = New System.Drawing.Point(286, 127)
        Me.Num_Decimales_Unidades_Venta.Name = "Num_Decimales_Unidades_Venta"
        Me.Num_Decimales_Unidades_Venta.Size = New System.Drawing.Size(34, 21)
        Me.Num_Decimales_Unidades_Venta.TabIndex = 3
        Me.Num_Decimales_Unidades_Venta.Value = Nothing
        '
        'LblNombre_Impuesto_Corto
        '
        Me.LblNombre_Impuesto_Corto.AutoSize = True
        Me.LblNombre_Impuesto_Corto.BackColor = System.Drawing.Color.Transparent
        Me.LblNombre_Impuesto_Corto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombre_Impuesto_Corto.Location = New System.Drawing.Point(15, 54)
        Me.LblNombre_Impuesto_Corto.Name = "LblNombre_Impuesto_Corto"
        Me.LblNombre_Impuesto_Corto.Size = New System.Drawing.Size(142, 15)
        Me.LblNombre_Impuesto_Corto.TabIndex = 2
        Me.LblNombre_Impuesto_Corto.Text = "Nombre Impuesto Corto"
        '
        'PriceDecimalsLabel
        '
        Me.PriceDecimalsLabel.AutoSize = True
        Me.PriceDecimalsLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceDecimalsLabel.Location = New System.Drawing.Point(15, 103)
        Me.PriceDecimalsLabel.Name = "Num_Decimales_Precio_VentaLabel"
        Me.PriceDecimalsLabel.Size = New System.Drawing.Size(229, 15)
        Me.PriceDecimalsLabel.TabIndex = 0
        Me.PriceDecimalsLabel.Text = "Núm. Decimales Precio de Venta (2 a 4)"
        '
        'Num_Decimales_Precio_Venta
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Appearance2.FontData.BoldAsString = "False"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.Num_Decimales_Precio_Venta.Appearance = Appearance2
        Me.Num_Decimales_Precio_Venta.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Num_Decimales_Precio_Venta", True))
        Me.Num_Decimales_Precio_Venta.Location = New System.Drawing.Point(286, 100)
        Me.Num_Decimales_Precio_Venta.Name = "Num_Decimales_Precio_Venta"
        Me.Num_Decimales_Precio_Venta.Size = New System.Drawing.Size(34, 21)
        Me.Num_Decimales_Precio_Venta.TabIndex = 1
        Me.Num_Decimales_Precio_Venta.Value = Nothing
        '
        'Nombre_Impuesto_Corto
        '
        Me.Nombre_Impuesto_Corto.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Nombre_Impuesto_Corto", True))
        Me.Nombre_Impuesto_Corto.Location = New System.Drawing.Point(220, 51)
        Me.Nombre_Impuesto_Corto.Name = "Nombre_Impuesto_Corto"
        Me.Nombre_Impuesto_Corto.Size = New System.Drawing.Size(100, 22)
        Me.Nombre_Impuesto_Corto.TabIndex = 3
        '
        'LongTaxNameLabel
        '
        Me.LongTaxNameLabel.AutoSize = True
        Me.LongTaxNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.LongTaxNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongTaxNameLabel.Location = New System.Drawing.Point(15, 26)
        Me.LongTaxNameLabel.Name = "LblNombre_Impuesto_Largo"
        Me.LongTaxNameLabel.Size = New System.Drawing.Size(144, 15)
        Me.LongTaxNameLabel.TabIndex = 0
        Me.LongTaxNameLabel.Text = "Nombre Impuesto Largo"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Numero_Cocina)
        Me.GroupBox6.Controls.Add(Me.KitchenNumberLabel)
        Me.GroupBox6.Controls.Add(Me.LblDigitos_Numero_Cocina)
        Me.GroupBox6.Controls.Add(Me.Digitos_Numero_Cocina)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(522, 113)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(349, 93)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Comandas Cocina"
        '
        'Numero_Cocina
        '
        Me.Numero_Cocina.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Numero_Cocina", True))
        Me.Numero_Cocina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numero_Cocina.Location = New System.Drawing.Point(246, 18)
        Me.Numero_Cocina.Name = "Numero_Cocina"
        Me.Numero_Cocina.Size = New System.Drawing.Size(66, 22)
        Me.Numero_Cocina.TabIndex = 8
        Me.Numero_Cocina.Value = 0
        '
        'KitchenNumberLabel
        '
        Me.KitchenNumberLabel.AutoSize = True
        Me.KitchenNumberLabel.BackColor = System.Drawing.Color.White
        Me.KitchenNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenNumberLabel.Location = New System.Drawing.Point(39, 26)
        Me.KitchenNumberLabel.Name = "LblNumero_Cocina"
        Me.KitchenNumberLabel.Size = New System.Drawing.Size(151, 15)
        Me.KitchenNumberLabel.TabIndex = 7
        Me.KitchenNumberLabel.Text = "Número Comanda Cocina"
        '
        'LblDigitos_Numero_Cocina
        '
        Me.LblDigitos_Numero_Cocina.AutoSize = True
        Me.LblDigitos_Numero_Cocina.BackColor = System.Drawing.Color.White
        Me.LblDigitos_Numero_Cocina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDigitos_Numero_Cocina.Location = New System.Drawing.Point(39, 57)
        Me.LblDigitos_Numero_Cocina.Name = "LblDigitos_Numero_Cocina"
        Me.LblDigitos_Numero_Cocina.Size = New System.Drawing.Size(193, 15)
        Me.LblDigitos_Numero_Cocina.TabIndex = 9
        Me.LblDigitos_Numero_Cocina.Text = "Dígitos Número Comanda Cocina"
        '
        'Digitos_Numero_Cocina
        '
        Me.Digitos_Numero_Cocina.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Digitos_Numero_Cocina", True))
        Me.Digitos_Numero_Cocina.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Digitos_Numero_Cocina.Location = New System.Drawing.Point(277, 50)
        Me.Digitos_Numero_Cocina.Name = "Digitos_Numero_Cocina"
        Me.Digitos_Numero_Cocina.Size = New System.Drawing.Size(34, 22)
        Me.Digitos_Numero_Cocina.TabIndex = 10
        Me.Digitos_Numero_Cocina.Value = 0
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.Opcion_Buscador)
        Me.GroupBox28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(522, 8)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(349, 99)
        Me.GroupBox28.TabIndex = 30
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Opción Por Defecto al Entrar en la Pantalla de Búsqueda"
        '
        'Opcion_Buscador
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Opcion_Buscador.Appearance = Appearance3
        Me.Opcion_Buscador.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Buscador.BloquearEdicion = False
        Me.Opcion_Buscador.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Buscador.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Opcion_Buscador", True))
        Me.Opcion_Buscador.ItemAppearance = Appearance4
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Que empiece por"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Que contenga"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Que acabe por"
        Me.Opcion_Buscador.Items.Add(ValueListItem1)
        Me.Opcion_Buscador.Items.Add(ValueListItem2)
        Me.Opcion_Buscador.Items.Add(ValueListItem3)
        Me.Opcion_Buscador.ItemSpacingHorizontal = 2
        Me.Opcion_Buscador.ItemSpacingVertical = 2
        Me.Opcion_Buscador.Location = New System.Drawing.Point(40, 31)
        Me.Opcion_Buscador.Name = "Opcion_Buscador"
        Me.Opcion_Buscador.Size = New System.Drawing.Size(217, 55)
        Me.Opcion_Buscador.TabIndex = 2
        '
        'CloseDayGroupBox
        '
        Me.CloseDayGroupBox.BackColor = System.Drawing.Color.White
        Me.CloseDayGroupBox.Controls.Add(Me.Label4)
        Me.CloseDayGroupBox.Controls.Add(Me.Al_Cerrar_Dia_Sin_TurnoLabel)
        Me.CloseDayGroupBox.Controls.Add(Me.Al_Cerrar_Dia_Sin_Turno)
        Me.CloseDayGroupBox.Controls.Add(Me.Al_Cerrar_Dia_Con_TurnoLabel)
        Me.CloseDayGroupBox.Controls.Add(Me.Al_Cerrar_Dia_Con_Turno)
        Me.CloseDayGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDayGroupBox.Location = New System.Drawing.Point(15, 8)
        Me.CloseDayGroupBox.Name = "GroupBox12"
        Me.CloseDayGroupBox.Size = New System.Drawing.Size(501, 198)
        Me.CloseDayGroupBox.TabIndex = 16
        Me.CloseDayGroupBox.TabStop = False
        Me.CloseDayGroupBox.Text = "Configuración Cierre de Día"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(409, 22)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "El Arqueo de Caja siempre se imprimirá el del turno activo."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Al_Cerrar_Dia_Sin_TurnoLabel
        '
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.Location = New System.Drawing.Point(15, 101)
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.Name = "Al_Cerrar_Dia_Sin_TurnoLabel"
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.Size = New System.Drawing.Size(257, 20)
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.TabIndex = 2
        Me.Al_Cerrar_Dia_Sin_TurnoLabel.Text = "Al Cerrar el Día (Si NO había turno activo) ...."
        '
        'Al_Cerrar_Dia_Sin_Turno
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Sin_Turno.Appearance = Appearance5
        Me.Al_Cerrar_Dia_Sin_Turno.BackColor = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Sin_Turno.BloquearEdicion = False
        Me.Al_Cerrar_Dia_Sin_Turno.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Al_Cerrar_Dia_Sin_Turno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Al_Cerrar_Dia_Sin_Turno", True))
        Me.Al_Cerrar_Dia_Sin_Turno.ItemAppearance = Appearance6
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        ValueListItem4.Appearance = Appearance7
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Imprimir Informe Diario"
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        ValueListItem5.Appearance = Appearance8
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "NO Imprimir Nada"
        Me.Al_Cerrar_Dia_Sin_Turno.Items.Add(ValueListItem4)
        Me.Al_Cerrar_Dia_Sin_Turno.Items.Add(ValueListItem5)
        Me.Al_Cerrar_Dia_Sin_Turno.ItemSpacingHorizontal = 2
        Me.Al_Cerrar_Dia_Sin_Turno.ItemSpacingVertical = 2
        Me.Al_Cerrar_Dia_Sin_Turno.Location = New System.Drawing.Point(288, 102)
        Me.Al_Cerrar_Dia_Sin_Turno.Name = "Al_Cerrar_Dia_Sin_Turno"
        Me.Al_Cerrar_Dia_Sin_Turno.Size = New System.Drawing.Size(167, 40)
        Me.Al_Cerrar_Dia_Sin_Turno.TabIndex = 3
        Me.Al_Cerrar_Dia_Sin_Turno.TextIndentation = 2
        '
        'Al_Cerrar_Dia_Con_TurnoLabel
        '
        Me.Al_Cerrar_Dia_Con_TurnoLabel.BackColor = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Con_TurnoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Al_Cerrar_Dia_Con_TurnoLabel.Location = New System.Drawing.Point(15, 27)
        Me.Al_Cerrar_Dia_Con_TurnoLabel.Name = "Al_Cerrar_Dia_Con_TurnoLabel"
        Me.Al_Cerrar_Dia_Con_TurnoLabel.Size = New System.Drawing.Size(233, 18)
        Me.Al_Cerrar_Dia_Con_TurnoLabel.TabIndex = 0
        Me.Al_Cerrar_Dia_Con_TurnoLabel.Text = "Al Cerrar el Día (Si había turno activo) ...."
        '
        'Al_Cerrar_Dia_Con_Turno
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Con_Turno.Appearance = Appearance9
        Me.Al_Cerrar_Dia_Con_Turno.BackColor = System.Drawing.Color.Transparent
        Me.Al_Cerrar_Dia_Con_Turno.BloquearEdicion = False
        Me.Al_Cerrar_Dia_Con_Turno.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Al_Cerrar_Dia_Con_Turno.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Al_Cerrar_Dia_Con_Turno", True))
        Me.Al_Cerrar_Dia_Con_Turno.ItemAppearance = Appearance10
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        ValueListItem6.Appearance = Appearance11
        ValueListItem6.DataValue = 1
        ValueListItem6.DisplayText = "Imprimir Informe Diario"
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        ValueListItem7.Appearance = Appearance12
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Imprimir Informe Turno Activo"
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        ValueListItem8.Appearance = Appearance13
        ValueListItem8.DataValue = 3
        ValueListItem8.DisplayText = "Imprimir Ambos"
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        ValueListItem9.Appearance = Appearance14
        ValueListItem9.DataValue = 4
        ValueListItem9.DisplayText = "NO Imprimir Nada"
        Me.Al_Cerrar_Dia_Con_Turno.Items.Add(ValueListItem6)
        Me.Al_Cerrar_Dia_Con_Turno.Items.Add(ValueListItem7)
        Me.Al_Cerrar_Dia_Con_Turno.Items.Add(ValueListItem8)
        Me.Al_Cerrar_Dia_Con_Turno.Items.Add(ValueListItem9)
        Me.Al_Cerrar_Dia_Con_Turno.ItemSpacingHorizontal = 2
        Me.Al_Cerrar_Dia_Con_Turno.ItemSpacingVertical = 2
        Me.Al_Cerrar_Dia_Con_Turno.Location = New System.Drawing.Point(288, 21)
        Me.Al_Cerrar_Dia_Con_Turno.Name = "Al_Cerrar_Dia_Con_Turno"
        Me.Al_Cerrar_Dia_Con_Turno.Size = New System.Drawing.Size(203, 69)
        Me.Al_Cerrar_Dia_Con_Turno.TabIndex = 1
        Me.Al_Cerrar_Dia_Con_Turno.TextIndentation = 2
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.SellerNifEditor)
        Me.GroupBox7.Controls.Add(Me.lblNifDefectoVendedor)
        Me.GroupBox7.Controls.Add(Me.ControlFiscalTipo)
        Me.GroupBox7.Controls.Add(Me.ControlFiscalActivo)
        Me.GroupBox7.Controls.Add(Me.EnPlus_HeredarColorDepar)
        Me.GroupBox7.Location = New System.Drawing.Point(522, 212)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(349, 214)
        Me.GroupBox7.TabIndex = 13
        Me.GroupBox7.TabStop = False
        '
        'SellerNifEditor
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Appearance15.FontData.BoldAsString = "False"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 8.0!
        Me.SellerNifEditor.Appearance = Appearance15
        Me.SellerNifEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "NIF_EmisorPorDefecto", True))
        Me.SellerNifEditor.Location = New System.Drawing.Point(161, 109)
        Me.SellerNifEditor.Name = "NifDefectoVendedor"
        Me.SellerNifEditor.Size = New System.Drawing.Size(167, 21)
        Me.SellerNifEditor.TabIndex = 418
        '
        'lblNifDefectoVendedor
        '
        Me.lblNifDefectoVendedor.AutoSize = True
        Me.lblNifDefectoVendedor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNifDefectoVendedor.Location = New System.Drawing.Point(20, 111)
        Me.lblNifDefectoVendedor.Name = "lblNifDefectoVendedor"
        Me.lblNifDefectoVendedor.Size = New System.Drawing.Size(126, 15)
        Me.lblNifDefectoVendedor.TabIndex = 417
        Me.lblNifDefectoVendedor.Text = "NIF defecto vendedor"
        '
        'ControlFiscalTipo
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColorDisabled = System.Drawing.Color.White
        Me.ControlFiscalTipo.Appearance = Appearance16
        Me.ControlFiscalTipo.BackColor = System.Drawing.Color.White
        Me.ControlFiscalTipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "ControlFiscalTipo", True))
        Me.ControlFiscalTipo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlFiscalTipo.Location = New System.Drawing.Point(161, 81)
        Me.ControlFiscalTipo.Name = "ControlFiscalTipo"
        Me.ControlFiscalTipo.Size = New System.Drawing.Size(165, 22)
        Me.ControlFiscalTipo.TabIndex = 415
        '
        'ControlFiscalActivo
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.ControlFiscalActivo.Appearance = Appearance17
        Me.ControlFiscalActivo.BackColor = System.Drawing.Color.Transparent
        Me.ControlFiscalActivo.BitAsociado = 0
        Me.ControlFiscalActivo.BloquearEdicion = False
        Me.ControlFiscalActivo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "ControlFiscalActivo", True))
        Me.ControlFiscalActivo.Location = New System.Drawing.Point(20, 82)
        Me.ControlFiscalActivo.Name = "ControlFiscalActivo"
        Me.ControlFiscalActivo.Size = New System.Drawing.Size(139, 20)
        Me.ControlFiscalActivo.TabIndex = 412
        Me.ControlFiscalActivo.Text = "Control Fiscal"
        '
        'EnPlus_HeredarColorDepar
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.EnPlus_HeredarColorDepar.Appearance = Appearance18
        Me.EnPlus_HeredarColorDepar.BackColor = System.Drawing.Color.Transparent
        Me.EnPlus_HeredarColorDepar.BitAsociado = 0
        Me.EnPlus_HeredarColorDepar.BloquearEdicion = False
        Me.EnPlus_HeredarColorDepar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnPlus_HeredarColorDepar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "EnPlus_HeredarColorDepar", True))
        Me.EnPlus_HeredarColorDepar.Location = New System.Drawing.Point(20, 32)
        Me.EnPlus_HeredarColorDepar.Name = "EnPlus_HeredarColorDepar"
        Me.EnPlus_HeredarColorDepar.Size = New System.Drawing.Size(305, 20)
        Me.EnPlus_HeredarColorDepar.TabIndex = 410
        Me.EnPlus_HeredarColorDepar.Text = "En Artículos Heredar Color del Departamento"
        '
        'NumberingTabPage
        '
        Me.NumberingTabPage.Controls.Add(Me.GroupBox3)
        Me.NumberingTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.NumberingTabPage.Name = "UltraTabPageControl3"
        Me.NumberingTabPage.Size = New System.Drawing.Size(891, 436)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.AbonosFollowUpCheck)
        Me.GroupBox3.Controls.Add(Me.GroupedDocumentsBySerieCheck)
        Me.GroupBox3.Controls.Add(Me.DocumentsBySerieCheck)
        Me.GroupBox3.Controls.Add(Me.InfDepartamentos_Empleados)
        Me.GroupBox3.Controls.Add(Me.Proporciones)
        Me.GroupBox3.Controls.Add(Me.Resumen_Diario)
        Me.GroupBox3.Controls.Add(Me.Plus_Descuentos)
        Me.GroupBox3.Controls.Add(Me.Descuentos)
        Me.GroupBox3.Controls.Add(Me.Articulos_Horas)
        Me.GroupBox3.Controls.Add(Me.Detalle_Horas)
        Me.GroupBox3.Controls.Add(Me.Abonos_Documentos)
        Me.GroupBox3.Controls.Add(Me.UncheckAllButton)
        Me.GroupBox3.Controls.Add(Me.CheckAllButton)
        Me.GroupBox3.Controls.Add(Me.Facturas_Rectificativas)
        Me.GroupBox3.Controls.Add(Me.Caja_Por_Conceptos)
        Me.GroupBox3.Controls.Add(Me.Anulaciones_Mesas)
        Me.GroupBox3.Controls.Add(Me.Combinados)
        Me.GroupBox3.Controls.Add(Me.InfAbc_Plus)
        Me.GroupBox3.Controls.Add(Me.Tickets_Empleados)
        Me.GroupBox3.Controls.Add(Me.InfPlus_Empleados)
        Me.GroupBox3.Controls.Add(Me.Resumen_Iva)
        Me.GroupBox3.Controls.Add(Me.Invitaciones_Mesas)
        Me.GroupBox3.Controls.Add(Me.Invitaciones)
        Me.GroupBox3.Controls.Add(Me.Abonos)
        Me.GroupBox3.Controls.Add(Me.Arqueo_Caja)
        Me.GroupBox3.Controls.Add(Me.Empleados)
        Me.GroupBox3.Controls.Add(Me.Anulaciones)
        Me.GroupBox3.Controls.Add(Me.Horas)
        Me.GroupBox3.Controls.Add(Me.InfPlus_Depar_General)
        Me.GroupBox3.Controls.Add(Me.InfPlus_General)
        Me.GroupBox3.Controls.Add(Me.InfDepar_General)
        Me.GroupBox3.Controls.Add(Me.Tickets_Mesas)
        Me.GroupBox3.Controls.Add(Me.Tickets_Barra)
        Me.GroupBox3.Controls.Add(Me.Apuntes_Caja)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(867, 409)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Numeración de Informes"
        '
        'AbonosFollowUpCheck
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Me.AbonosFollowUpCheck.Appearance = Appearance19
        Me.AbonosFollowUpCheck.BackColor = System.Drawing.Color.Transparent
        Me.AbonosFollowUpCheck.BitAsociado = 2
        Me.AbonosFollowUpCheck.BloquearEdicion = False
        Me.AbonosFollowUpCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AbonosFollowUpCheck.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.ParamBindingSource, "NuevaNumeracionInformes", True))
        Me.AbonosFollowUpCheck.Location = New System.Drawing.Point(306, 242)
        Me.AbonosFollowUpCheck.Name = "InfSeguimientoAbonos"
        Me.AbonosFollowUpCheck.Size = New System.Drawing.Size(206, 20)
        Me.AbonosFollowUpCheck.TabIndex = 106
        Me.AbonosFollowUpCheck.Text = "Seguimiento de Abonos"
        '
        'GroupedDocumentsBySerieCheck
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Me.GroupedDocumentsBySerieCheck.Appearance = Appearance20
        Me.GroupedDocumentsBySerieCheck.BackColor = System.Drawing.Color.Transparent
        Me.GroupedDocumentsBySerieCheck.BitAsociado = 1
        Me.GroupedDocumentsBySerieCheck.BloquearEdicion = False
        Me.GroupedDocumentsBySerieCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GroupedDocumentsBySerieCheck.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.ParamBindingSource, "NuevaNumeracionInformes", True))
        Me.GroupedDocumentsBySerieCheck.Location = New System.Drawing.Point(612, 242)
        Me.GroupedDocumentsBySerieCheck.Name = "InfDocumentosporSerieAgrupado"
        Me.GroupedDocumentsBySerieCheck.Size = New System.Drawing.Size(206, 20)
        Me.GroupedDocumentsBySerieCheck.TabIndex = 105
        Me.GroupedDocumentsBySerieCheck.Text = "Docum. x Serie Agrupado"
        '
        'DocumentsBySerieCheck
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Me.DocumentsBySerieCheck.Appearance = Appearance21
        Me.DocumentsBySerieCheck.BackColor = System.Drawing.Color.Transparent
        Me.DocumentsBySerieCheck.BitAsociado = 0
        Me.DocumentsBySerieCheck.BloquearEdicion = False
        Me.DocumentsBySerieCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DocumentsBySerieCheck.DataBindings.Add(New System.Windows.Forms.Binding("BitArrayString", Me.ParamBindingSource, "NuevaNumeracionInformes", True))
        Me.DocumentsBySerieCheck.Location = New System.Drawing.Point(612, 216)
        Me.DocumentsBySerieCheck.Name = "InfDocumentosporSerie"
        Me.DocumentsBySerieCheck.Size = New System.Drawing.Size(206, 20)
        Me.DocumentsBySerieCheck.TabIndex = 104
        Me.DocumentsBySerieCheck.Text = "Documentos por Serie"
        '
        'InfDepartamentos_Empleados
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Me.InfDepartamentos_Empleados.Appearance = Appearance22
        Me.InfDepartamentos_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.InfDepartamentos_Empleados.BitAsociado = 0
        Me.InfDepartamentos_Empleados.BloquearEdicion = False
        Me.InfDepartamentos_Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfDepartamentos_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfDepartamentos_Empleados", True))
        Me.InfDepartamentos_Empleados.Location = New System.Drawing.Point(612, 112)
        Me.InfDepartamentos_Empleados.Name = "InfDepartamentos_Empleados"
        Me.InfDepartamentos_Empleados.Size = New System.Drawing.Size(206, 20)
        Me.InfDepartamentos_Empleados.TabIndex = 93
        Me.InfDepartamentos_Empleados.Text = "Departamentos por Empleados"
        '
        'Proporciones
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Proporciones.Appearance = Appearance23
        Me.Proporciones.BackColor = System.Drawing.Color.Transparent
        Me.Proporciones.BitAsociado = 0
        Me.Proporciones.BloquearEdicion = False
        Me.Proporciones.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Proporciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Proporciones", True))
        Me.Proporciones.Location = New System.Drawing.Point(306, 268)
        Me.Proporciones.Name = "Proporciones"
        Me.Proporciones.Size = New System.Drawing.Size(206, 20)
        Me.Proporciones.TabIndex = 81
        Me.Proporciones.Text = "Proporciones"
        '
        'Resumen_Diario
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Resumen_Diario.Appearance = Appearance24
        Me.Resumen_Diario.BackColor = System.Drawing.Color.Transparent
        Me.Resumen_Diario.BitAsociado = 0
        Me.Resumen_Diario.BloquearEdicion = False
        Me.Resumen_Diario.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Resumen_Diario.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Resumen_Diario", True))
        Me.Resumen_Diario.Location = New System.Drawing.Point(44, 242)
        Me.Resumen_Diario.Name = "Resumen_Diario"
        Me.Resumen_Diario.Size = New System.Drawing.Size(193, 20)
        Me.Resumen_Diario.TabIndex = 78
        Me.Resumen_Diario.Text = "Resumen Diario"
        '
        'Plus_Descuentos
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Plus_Descuentos.Appearance = Appearance25
        Me.Plus_Descuentos.BackColor = System.Drawing.Color.Transparent
        Me.Plus_Descuentos.BitAsociado = 0
        Me.Plus_Descuentos.BloquearEdicion = False
        Me.Plus_Descuentos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Plus_Descuentos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Plus_Descuentos", True))
        Me.Plus_Descuentos.Location = New System.Drawing.Point(612, 60)
        Me.Plus_Descuentos.Name = "Plus_Descuentos"
        Me.Plus_Descuentos.Size = New System.Drawing.Size(206, 20)
        Me.Plus_Descuentos.TabIndex = 77
        Me.Plus_Descuentos.Text = "Descuentos por Artículos"
        '
        'Descuentos
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Descuentos.Appearance = Appearance26
        Me.Descuentos.BackColor = System.Drawing.Color.Transparent
        Me.Descuentos.BitAsociado = 0
        Me.Descuentos.BloquearEdicion = False
        Me.Descuentos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Descuentos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Descuentos", True))
        Me.Descuentos.Location = New System.Drawing.Point(44, 216)
        Me.Descuentos.Name = "Descuentos"
        Me.Descuentos.Size = New System.Drawing.Size(193, 20)
        Me.Descuentos.TabIndex = 75
        Me.Descuentos.Text = "Descuentos"
        '
        'Articulos_Horas
        '
        Appearance27.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Articulos_Horas.Appearance = Appearance27
        Me.Articulos_Horas.BackColor = System.Drawing.Color.Transparent
        Me.Articulos_Horas.BitAsociado = 0
        Me.Articulos_Horas.BloquearEdicion = False
        Me.Articulos_Horas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Articulos_Horas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Articulos_Horas", True))
        Me.Articulos_Horas.Location = New System.Drawing.Point(306, 164)
        Me.Articulos_Horas.Name = "Articulos_Horas"
        Me.Articulos_Horas.Size = New System.Drawing.Size(206, 20)
        Me.Articulos_Horas.TabIndex = 74
        Me.Articulos_Horas.Text = "Artículos por Horas"
        '
        'Detalle_Horas
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Detalle_Horas.Appearance = Appearance28
        Me.Detalle_Horas.BackColor = System.Drawing.Color.Transparent
        Me.Detalle_Horas.BitAsociado = 0
        Me.Detalle_Horas.BloquearEdicion = False
        Me.Detalle_Horas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Detalle_Horas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Detalle_Horas", True))
        Me.Detalle_Horas.Location = New System.Drawing.Point(306, 138)
        Me.Detalle_Horas.Name = "Detalle_Horas"
        Me.Detalle_Horas.Size = New System.Drawing.Size(206, 20)
        Me.Detalle_Horas.TabIndex = 73
        Me.Detalle_Horas.Text = "Detalle Horas"
        '
        'Abonos_Documentos
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Abonos_Documentos.Appearance = Appearance29
        Me.Abonos_Documentos.BackColor = System.Drawing.Color.Transparent
        Me.Abonos_Documentos.BitAsociado = 0
        Me.Abonos_Documentos.BloquearEdicion = False
        Me.Abonos_Documentos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Abonos_Documentos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Abonos_Documentos", True))
        Me.Abonos_Documentos.Location = New System.Drawing.Point(44, 190)
        Me.Abonos_Documentos.Name = "Abonos_Documentos"
        Me.Abonos_Documentos.Size = New System.Drawing.Size(193, 20)
        Me.Abonos_Documentos.TabIndex = 72
        Me.Abonos_Documentos.Text = "Abonos (Documentos)"
        '
        'UncheckAllButton
        '
        Me.UncheckAllButton.Location = New System.Drawing.Point(694, 353)
        Me.UncheckAllButton.Name = "DesmarcarTodo"
        Me.UncheckAllButton.Size = New System.Drawing.Size(124, 25)
        Me.UncheckAllButton.TabIndex = 71
        Me.UncheckAllButton.Text = "Desmarcar Todo"
        Me.UncheckAllButton.UseVisualStyleBackColor = True
        '
        'CheckAllButton
        '
        Me.CheckAllButton.Location = New System.Drawing.Point(563, 353)
        Me.CheckAllButton.Name = "MarcarTodo"
        Me.CheckAllButton.Size = New System.Drawing.Size(123, 25)
        Me.CheckAllButton.TabIndex = 70
        Me.CheckAllButton.Text = "Marcar Todo"
        Me.CheckAllButton.UseVisualStyleBackColor = True
        '
        'Facturas_Rectificativas
        '
        Appearance30.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Facturas_Rectificativas.Appearance = Appearance30
        Me.Facturas_Rectificativas.BackColor = System.Drawing.Color.Transparent
        Me.Facturas_Rectificativas.BitAsociado = 0
        Me.Facturas_Rectificativas.BloquearEdicion = False
        Me.Facturas_Rectificativas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Facturas_Rectificativas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Facturas_Rectificativas", True))
        Me.Facturas_Rectificativas.Location = New System.Drawing.Point(44, 112)
        Me.Facturas_Rectificativas.Name = "Facturas_Rectificativas"
        Me.Facturas_Rectificativas.Size = New System.Drawing.Size(193, 20)
        Me.Facturas_Rectificativas.TabIndex = 67
        Me.Facturas_Rectificativas.Text = "Facturas Rectificativas"
        '
        'Caja_Por_Conceptos
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Caja_Por_Conceptos.Appearance = Appearance31
        Me.Caja_Por_Conceptos.BackColor = System.Drawing.Color.Transparent
        Me.Caja_Por_Conceptos.BitAsociado = 0
        Me.Caja_Por_Conceptos.BloquearEdicion = False
        Me.Caja_Por_Conceptos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Caja_Por_Conceptos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Caja_Por_Conceptos", True))
        Me.Caja_Por_Conceptos.Location = New System.Drawing.Point(306, 112)
        Me.Caja_Por_Conceptos.Name = "Caja_Por_Conceptos"
        Me.Caja_Por_Conceptos.Size = New System.Drawing.Size(206, 20)
        Me.Caja_Por_Conceptos.TabIndex = 66
        Me.Caja_Por_Conceptos.Text = "Conceptos Caja"
        '
        'Anulaciones_Mesas
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 9.0!
        Me.Anulaciones_Mesas.Appearance = Appearance32
        Me.Anulaciones_Mesas.BackColor = System.Drawing.Color.Transparent
        Me.Anulaciones_Mesas.BitAsociado = 0
        Me.Anulaciones_Mesas.BloquearEdicion = False
        Me.Anulaciones_Mesas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Anulaciones_Mesas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Anulaciones_Mesas", True))
        Me.Anulaciones_Mesas.Location = New System.Drawing.Point(612, 86)
        Me.Anulaciones_Mesas.Name = "Anulaciones_Mesas"
        Me.Anulaciones_Mesas.Size = New System.Drawing.Size(206, 20)
        Me.Anulaciones_Mesas.TabIndex = 65
        Me.Anulaciones_Mesas.Text = "Anulaciones x Mesas"
        '
        'Combinados
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance33.FontData.BoldAsString = "True"
        Appearance33.FontData.Name = "Arial"
        Appearance33.FontData.SizeInPoints = 9.0!
        Me.Combinados.Appearance = Appearance33
        Me.Combinados.BackColor = System.Drawing.Color.Transparent
        Me.Combinados.BitAsociado = 0
        Me.Combinados.BloquearEdicion = False
        Me.Combinados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Combinados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Combinados", True))
        Me.Combinados.Location = New System.Drawing.Point(306, 216)
        Me.Combinados.Name = "Combinados"
        Me.Combinados.Size = New System.Drawing.Size(206, 20)
        Me.Combinados.TabIndex = 58
        Me.Combinados.Text = "Combinados"
        '
        'InfAbc_Plus
        '
        Appearance34.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Arial"
        Appearance34.FontData.SizeInPoints = 9.0!
        Me.InfAbc_Plus.Appearance = Appearance34
        Me.InfAbc_Plus.BackColor = System.Drawing.Color.Transparent
        Me.InfAbc_Plus.BitAsociado = 0
        Me.InfAbc_Plus.BloquearEdicion = False
        Me.InfAbc_Plus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfAbc_Plus.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfAbc_Plus", True))
        Me.InfAbc_Plus.Location = New System.Drawing.Point(44, 268)
        Me.InfAbc_Plus.Name = "InfAbc_Plus"
        Me.InfAbc_Plus.Size = New System.Drawing.Size(193, 20)
        Me.InfAbc_Plus.TabIndex = 57
        Me.InfAbc_Plus.Text = "ABC Artículos"
        '
        'Tickets_Empleados
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance35.FontData.BoldAsString = "True"
        Appearance35.FontData.Name = "Arial"
        Appearance35.FontData.SizeInPoints = 9.0!
        Me.Tickets_Empleados.Appearance = Appearance35
        Me.Tickets_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.Tickets_Empleados.BitAsociado = 0
        Me.Tickets_Empleados.BloquearEdicion = False
        Me.Tickets_Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tickets_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Tickets_Empleados", True))
        Me.Tickets_Empleados.Location = New System.Drawing.Point(306, 34)
        Me.Tickets_Empleados.Name = "Tickets_Empleados"
        Me.Tickets_Empleados.Size = New System.Drawing.Size(206, 20)
        Me.Tickets_Empleados.TabIndex = 56
        Me.Tickets_Empleados.Text = "Documentos x Empleado"
        '
        'InfPlus_Empleados
        '
        Appearance36.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 9.0!
        Me.InfPlus_Empleados.Appearance = Appearance36
        Me.InfPlus_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.InfPlus_Empleados.BitAsociado = 0
        Me.InfPlus_Empleados.BloquearEdicion = False
        Me.InfPlus_Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfPlus_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfPlus_Empleados", True))
        Me.InfPlus_Empleados.Location = New System.Drawing.Point(44, 294)
        Me.InfPlus_Empleados.Name = "InfPlus_Empleados"
        Me.InfPlus_Empleados.Size = New System.Drawing.Size(193, 20)
        Me.InfPlus_Empleados.TabIndex = 54
        Me.InfPlus_Empleados.Text = "Artículos x Empleado"
        '
        'Resumen_Iva
        '
        Appearance37.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 9.0!
        Me.Resumen_Iva.Appearance = Appearance37
        Me.Resumen_Iva.BackColor = System.Drawing.Color.Transparent
        Me.Resumen_Iva.BitAsociado = 0
        Me.Resumen_Iva.BloquearEdicion = False
        Me.Resumen_Iva.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Resumen_Iva.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Resumen_Iva", True))
        Me.Resumen_Iva.Location = New System.Drawing.Point(612, 268)
        Me.Resumen_Iva.Name = "Resumen_Iva"
        Me.Resumen_Iva.Size = New System.Drawing.Size(206, 20)
        Me.Resumen_Iva.TabIndex = 53
        Me.Resumen_Iva.Text = "Resumen Iva"
        '
        'Invitaciones_Mesas
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance38.FontData.BoldAsString = "True"
        Appearance38.FontData.Name = "Arial"
        Appearance38.FontData.SizeInPoints = 9.0!
        Me.Invitaciones_Mesas.Appearance = Appearance38
        Me.Invitaciones_Mesas.BackColor = System.Drawing.Color.Transparent
        Me.Invitaciones_Mesas.BitAsociado = 0
        Me.Invitaciones_Mesas.BloquearEdicion = False
        Me.Invitaciones_Mesas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Invitaciones_Mesas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Invitaciones_Mesas", True))
        Me.Invitaciones_Mesas.Location = New System.Drawing.Point(306, 190)
        Me.Invitaciones_Mesas.Name = "Invitaciones_Mesas"
        Me.Invitaciones_Mesas.Size = New System.Drawing.Size(206, 20)
        Me.Invitaciones_Mesas.TabIndex = 48
        Me.Invitaciones_Mesas.Text = "Invitaciones/Mesas"
        '
        'Invitaciones
        '
        Appearance39.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 9.0!
        Me.Invitaciones.Appearance = Appearance39
        Me.Invitaciones.BackColor = System.Drawing.Color.Transparent
        Me.Invitaciones.BitAsociado = 0
        Me.Invitaciones.BloquearEdicion = False
        Me.Invitaciones.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Invitaciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Invitaciones", True))
        Me.Invitaciones.Location = New System.Drawing.Point(612, 190)
        Me.Invitaciones.Name = "Invitaciones"
        Me.Invitaciones.Size = New System.Drawing.Size(206, 20)
        Me.Invitaciones.TabIndex = 44
        Me.Invitaciones.Text = "Invitaciones"
        '
        'Abonos
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance40.FontData.BoldAsString = "True"
        Appearance40.FontData.Name = "Arial"
        Appearance40.FontData.SizeInPoints = 9.0!
        Me.Abonos.Appearance = Appearance40
        Me.Abonos.BackColor = System.Drawing.Color.Transparent
        Me.Abonos.BitAsociado = 0
        Me.Abonos.BloquearEdicion = False
        Me.Abonos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Abonos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Abonos", True))
        Me.Abonos.Location = New System.Drawing.Point(612, 138)
        Me.Abonos.Name = "Abonos"
        Me.Abonos.Size = New System.Drawing.Size(206, 20)
        Me.Abonos.TabIndex = 36
        Me.Abonos.Text = "Abonos"
        '
        'Arqueo_Caja
        '
        Appearance41.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance41.FontData.BoldAsString = "True"
        Appearance41.FontData.Name = "Arial"
        Appearance41.FontData.SizeInPoints = 9.0!
        Me.Arqueo_Caja.Appearance = Appearance41
        Me.Arqueo_Caja.BackColor = System.Drawing.Color.Transparent
        Me.Arqueo_Caja.BitAsociado = 0
        Me.Arqueo_Caja.BloquearEdicion = False
        Me.Arqueo_Caja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Arqueo_Caja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Arqueo_Caja", True))
        Me.Arqueo_Caja.Location = New System.Drawing.Point(612, 34)
        Me.Arqueo_Caja.Name = "Arqueo_Caja"
        Me.Arqueo_Caja.Size = New System.Drawing.Size(206, 20)
        Me.Arqueo_Caja.TabIndex = 35
        Me.Arqueo_Caja.Text = "Arqueo de Caja"
        '
        'Empleados
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 9.0!
        Me.Empleados.Appearance = Appearance42
        Me.Empleados.BackColor = System.Drawing.Color.Transparent
        Me.Empleados.BitAsociado = 0
        Me.Empleados.BloquearEdicion = False
        Me.Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Empleados", True))
        Me.Empleados.Location = New System.Drawing.Point(306, 294)
        Me.Empleados.Name = "Empleados"
        Me.Empleados.Size = New System.Drawing.Size(206, 20)
        Me.Empleados.TabIndex = 32
        Me.Empleados.Text = "Empleados"
        '
        'Anulaciones
        '
        Appearance43.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance43.FontData.BoldAsString = "True"
        Appearance43.FontData.Name = "Arial"
        Appearance43.FontData.SizeInPoints = 9.0!
        Me.Anulaciones.Appearance = Appearance43
        Me.Anulaciones.BackColor = System.Drawing.Color.Transparent
        Me.Anulaciones.BitAsociado = 0
        Me.Anulaciones.BloquearEdicion = False
        Me.Anulaciones.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Anulaciones.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Anulaciones", True))
        Me.Anulaciones.Location = New System.Drawing.Point(612, 164)
        Me.Anulaciones.Name = "Anulaciones"
        Me.Anulaciones.Size = New System.Drawing.Size(206, 20)
        Me.Anulaciones.TabIndex = 31
        Me.Anulaciones.Text = "Anulaciones"
        '
        'Horas
        '
        Appearance44.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Arial"
        Appearance44.FontData.SizeInPoints = 9.0!
        Me.Horas.Appearance = Appearance44
        Me.Horas.BackColor = System.Drawing.Color.Transparent
        Me.Horas.BitAsociado = 0
        Me.Horas.BloquearEdicion = False
        Me.Horas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Horas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Horas", True))
        Me.Horas.Location = New System.Drawing.Point(306, 60)
        Me.Horas.Name = "Horas"
        Me.Horas.Size = New System.Drawing.Size(206, 20)
        Me.Horas.TabIndex = 27
        Me.Horas.Text = "Horas"
        '
        'InfPlus_Depar_General
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance45.FontData.BoldAsString = "True"
        Appearance45.FontData.Name = "Arial"
        Appearance45.FontData.SizeInPoints = 9.0!
        Me.InfPlus_Depar_General.Appearance = Appearance45
        Me.InfPlus_Depar_General.BackColor = System.Drawing.Color.Transparent
        Me.InfPlus_Depar_General.BitAsociado = 0
        Me.InfPlus_Depar_General.BloquearEdicion = False
        Me.InfPlus_Depar_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfPlus_Depar_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfPlus_Depar_General", True))
        Me.InfPlus_Depar_General.Location = New System.Drawing.Point(306, 86)
        Me.InfPlus_Depar_General.Name = "InfPlus_Depar_General"
        Me.InfPlus_Depar_General.Size = New System.Drawing.Size(206, 20)
        Me.InfPlus_Depar_General.TabIndex = 26
        Me.InfPlus_Depar_General.Text = "Artículos por Departamento"
        '
        'InfPlus_General
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance46.FontData.BoldAsString = "True"
        Appearance46.FontData.Name = "Arial"
        Appearance46.FontData.SizeInPoints = 9.0!
        Me.InfPlus_General.Appearance = Appearance46
        Me.InfPlus_General.BackColor = System.Drawing.Color.Transparent
        Me.InfPlus_General.BitAsociado = 0
        Me.InfPlus_General.BloquearEdicion = False
        Me.InfPlus_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfPlus_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfPlus_General", True))
        Me.InfPlus_General.Location = New System.Drawing.Point(44, 164)
        Me.InfPlus_General.Name = "InfPlus_General"
        Me.InfPlus_General.Size = New System.Drawing.Size(193, 20)
        Me.InfPlus_General.TabIndex = 23
        Me.InfPlus_General.Text = "Artículos"
        '
        'InfDepar_General
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 9.0!
        Me.InfDepar_General.Appearance = Appearance47
        Me.InfDepar_General.BackColor = System.Drawing.Color.Transparent
        Me.InfDepar_General.BitAsociado = 0
        Me.InfDepar_General.BloquearEdicion = False
        Me.InfDepar_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InfDepar_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "InfDepar_General", True))
        Me.InfDepar_General.Location = New System.Drawing.Point(44, 138)
        Me.InfDepar_General.Name = "InfDepar_General"
        Me.InfDepar_General.Size = New System.Drawing.Size(193, 20)
        Me.InfDepar_General.TabIndex = 17
        Me.InfDepar_General.Text = "Departamentos"
        '
        'Tickets_Mesas
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance48.FontData.BoldAsString = "True"
        Appearance48.FontData.Name = "Arial"
        Appearance48.FontData.SizeInPoints = 9.0!
        Me.Tickets_Mesas.Appearance = Appearance48
        Me.Tickets_Mesas.BackColor = System.Drawing.Color.Transparent
        Me.Tickets_Mesas.BitAsociado = 0
        Me.Tickets_Mesas.BloquearEdicion = False
        Me.Tickets_Mesas.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tickets_Mesas.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Tickets_Mesas", True))
        Me.Tickets_Mesas.Location = New System.Drawing.Point(44, 86)
        Me.Tickets_Mesas.Name = "Tickets_Mesas"
        Me.Tickets_Mesas.Size = New System.Drawing.Size(193, 20)
        Me.Tickets_Mesas.TabIndex = 5
        Me.Tickets_Mesas.Text = "Facturas Simplificadas Mesa"
        '
        'Tickets_Barra
        '
        Appearance49.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance49.FontData.BoldAsString = "True"
        Appearance49.FontData.Name = "Arial"
        Appearance49.FontData.SizeInPoints = 9.0!
        Me.Tickets_Barra.Appearance = Appearance49
        Me.Tickets_Barra.BackColor = System.Drawing.Color.Transparent
        Me.Tickets_Barra.BitAsociado = 0
        Me.Tickets_Barra.BloquearEdicion = False
        Me.Tickets_Barra.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tickets_Barra.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Tickets_Barra", True))
        Me.Tickets_Barra.Location = New System.Drawing.Point(44, 60)
        Me.Tickets_Barra.Name = "Tickets_Barra"
        Me.Tickets_Barra.Size = New System.Drawing.Size(193, 20)
        Me.Tickets_Barra.TabIndex = 3
        Me.Tickets_Barra.Text = "Facturas Simplificadas Barra"
        Me.Tickets_Barra.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'Apuntes_Caja
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance50.FontData.BoldAsString = "True"
        Appearance50.FontData.Name = "Arial"
        Appearance50.FontData.SizeInPoints = 9.0!
        Me.Apuntes_Caja.Appearance = Appearance50
        Me.Apuntes_Caja.BackColor = System.Drawing.Color.Transparent
        Me.Apuntes_Caja.BitAsociado = 0
        Me.Apuntes_Caja.BloquearEdicion = False
        Me.Apuntes_Caja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Apuntes_Caja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Apuntes_Caja", True))
        Me.Apuntes_Caja.Location = New System.Drawing.Point(44, 34)
        Me.Apuntes_Caja.Name = "Apuntes_Caja"
        Me.Apuntes_Caja.Size = New System.Drawing.Size(193, 20)
        Me.Apuntes_Caja.TabIndex = 1
        Me.Apuntes_Caja.Text = "Resumen Caja"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(891, 436)
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.Departamentos_Empleados)
        Me.GroupBox4.Controls.Add(Me.IvaAbonos)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Plus_Depar_General)
        Me.GroupBox4.Controls.Add(Me.Plus_General)
        Me.GroupBox4.Controls.Add(Me.Departamentos_General)
        Me.GroupBox4.Controls.Add(Me.Plus_Empleados)
        Me.GroupBox4.Controls.Add(Me.Abc_Plus)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(95, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(700, 311)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Informes"
        '
        'Departamentos_Empleados
        '
        Appearance51.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Departamentos_Empleados.Appearance = Appearance51
        Me.Departamentos_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.Departamentos_Empleados.BitAsociado = 0
        Me.Departamentos_Empleados.BloquearEdicion = False
        Me.Departamentos_Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Departamentos_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Departamentos_Empleados", True))
        Me.Departamentos_Empleados.Location = New System.Drawing.Point(396, 188)
        Me.Departamentos_Empleados.Name = "Departamentos_Empleados"
        Me.Departamentos_Empleados.Size = New System.Drawing.Size(231, 20)
        Me.Departamentos_Empleados.TabIndex = 27
        Me.Departamentos_Empleados.Text = "Departamentos por Empleados"
        '
        'IvaAbonos
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Transparent
        Me.IvaAbonos.Appearance = Appearance52
        Me.IvaAbonos.BackColor = System.Drawing.Color.Transparent
        Me.IvaAbonos.BitAsociado = 0
        Me.IvaAbonos.BloquearEdicion = False
        Me.IvaAbonos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance53.FontData.BoldAsString = "True"
        Appearance53.FontData.Name = "Arial"
        Appearance53.FontData.SizeInPoints = 9.0!
        Me.IvaAbonos.CheckedAppearance = Appearance53
        Me.IvaAbonos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "IvaAbonos", True))
        Me.IvaAbonos.Location = New System.Drawing.Point(35, 214)
        Me.IvaAbonos.Name = "IvaAbonos"
        Me.IvaAbonos.Size = New System.Drawing.Size(231, 20)
        Me.IvaAbonos.TabIndex = 26
        Me.IvaAbonos.Text = "Abonos"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(584, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Iva Incluido"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(225, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 15)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Iva Incluido"
        '
        'Plus_Depar_General
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.Name = "Arial"
        Appearance54.FontData.SizeInPoints = 9.0!
        Me.Plus_Depar_General.Appearance = Appearance54
        Me.Plus_Depar_General.BackColor = System.Drawing.Color.Transparent
        Me.Plus_Depar_General.BitAsociado = 0
        Me.Plus_Depar_General.BloquearEdicion = False
        Me.Plus_Depar_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Plus_Depar_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Plus_Depar_General", True))
        Me.Plus_Depar_General.Location = New System.Drawing.Point(396, 162)
        Me.Plus_Depar_General.Name = "Plus_Depar_General"
        Me.Plus_Depar_General.Size = New System.Drawing.Size(231, 20)
        Me.Plus_Depar_General.TabIndex = 20
        Me.Plus_Depar_General.Text = "Artículos Departamento"
        '
        'Plus_General
        '
        Appearance55.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance55.FontData.BoldAsString = "True"
        Appearance55.FontData.Name = "Arial"
        Appearance55.FontData.SizeInPoints = 9.0!
        Me.Plus_General.Appearance = Appearance55
        Me.Plus_General.BackColor = System.Drawing.Color.Transparent
        Me.Plus_General.BitAsociado = 0
        Me.Plus_General.BloquearEdicion = False
        Me.Plus_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Plus_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Plus_General", True))
        Me.Plus_General.Location = New System.Drawing.Point(396, 136)
        Me.Plus_General.Name = "Plus_General"
        Me.Plus_General.Size = New System.Drawing.Size(231, 20)
        Me.Plus_General.TabIndex = 18
        Me.Plus_General.Text = "Artículos"
        '
        'Departamentos_General
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance56.FontData.BoldAsString = "True"
        Appearance56.FontData.Name = "Arial"
        Appearance56.FontData.SizeInPoints = 9.0!
        Me.Departamentos_General.Appearance = Appearance56
        Me.Departamentos_General.BackColor = System.Drawing.Color.Transparent
        Me.Departamentos_General.BitAsociado = 0
        Me.Departamentos_General.BloquearEdicion = False
        Me.Departamentos_General.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Departamentos_General.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Departamentos_General", True))
        Me.Departamentos_General.Location = New System.Drawing.Point(35, 188)
        Me.Departamentos_General.Name = "Departamentos_General"
        Me.Departamentos_General.Size = New System.Drawing.Size(231, 20)
        Me.Departamentos_General.TabIndex = 12
        Me.Departamentos_General.Text = "Departamentos"
        '
        'Plus_Empleados
        '
        Appearance57.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.FontData.Name = "Arial"
        Appearance57.FontData.SizeInPoints = 9.0!
        Me.Plus_Empleados.Appearance = Appearance57
        Me.Plus_Empleados.BackColor = System.Drawing.Color.Transparent
        Me.Plus_Empleados.BitAsociado = 0
        Me.Plus_Empleados.BloquearEdicion = False
        Me.Plus_Empleados.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Plus_Empleados.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Plus_Empleados", True))
        Me.Plus_Empleados.Location = New System.Drawing.Point(35, 162)
        Me.Plus_Empleados.Name = "Plus_Empleados"
        Me.Plus_Empleados.Size = New System.Drawing.Size(231, 20)
        Me.Plus_Empleados.TabIndex = 6
        Me.Plus_Empleados.Text = "Artículos Por Empleados"
        '
        'Abc_Plus
        '
        Appearance58.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.FontData.Name = "Arial"
        Appearance58.FontData.SizeInPoints = 9.0!
        Me.Abc_Plus.Appearance = Appearance58
        Me.Abc_Plus.BackColor = System.Drawing.Color.Transparent
        Me.Abc_Plus.BitAsociado = 0
        Me.Abc_Plus.BloquearEdicion = False
        Me.Abc_Plus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Abc_Plus.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ParamBindingSource, "Abc_Plus", True))
        Me.Abc_Plus.Location = New System.Drawing.Point(35, 136)
        Me.Abc_Plus.Name = "Abc_Plus"
        Me.Abc_Plus.Size = New System.Drawing.Size(231, 20)
        Me.Abc_Plus.TabIndex = 2
        Me.Abc_Plus.Text = "ABC Artículos"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(664, 74)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "En el caso de que se trabaje con IVA INCLUIDO, los siguientes informes pueden lis" & _
    "tarse con IVA INCLUIDO o con SÓLO EL IMPORTE DE LAS BASES. Indique cómo desea lo" & _
    "s informes."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainTabControl
        '
        Appearance59.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance59
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance60.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance60.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance60.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance60.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance60
        Appearance61.BackColor = System.Drawing.Color.White
        Appearance61.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance61.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance61.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance61.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance61.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance61
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.NumberingTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 46)
        Me.MainTabControl.Name = "Marco"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(895, 462)
        Me.MainTabControl.TabIndex = 34
        Appearance62.FontData.BoldAsString = "False"
        Appearance62.FontData.Name = "Arial"
        Appearance62.FontData.SizeInPoints = 8.0!
        UltraTab1.Appearance = Appearance62
        UltraTab1.Key = "DatosGen"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.Key = "Numeracion-HOS"
        UltraTab2.TabPage = Me.NumberingTabPage
        UltraTab2.Text = "Numeración Informes"
        UltraTab3.Key = "ConfigInf"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Config. Informes"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(891, 436)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParamBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 28)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(44, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = 0
        Me.Codigo.Visible = False
        '
        'GeneralParamsLiteForm
        '
        Me.ClientSize = New System.Drawing.Size(908, 519)
        Me.Name = "FormParamGeneralesLite"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ImporteMaximoFacturarComanda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Impuesto_Largo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Decimales_Unidades_Venta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Decimales_Precio_Venta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Impuesto_Corto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Numero_Cocina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Digitos_Numero_Cocina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        CType(Me.Opcion_Buscador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CloseDayGroupBox.ResumeLayout(False)
        CType(Me.Al_Cerrar_Dia_Sin_Turno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Al_Cerrar_Dia_Con_Turno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.SellerNifEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ControlFiscalTipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NumberingTabPage.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ParamDataSet As CapaDatos.DsParamGenerales
    Friend WithEvents ParamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NumberingTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents InfPlus_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfDepar_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Tickets_Mesas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Tickets_Barra As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Apuntes_Caja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Horas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfPlus_Depar_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Invitaciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Abonos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Arqueo_Caja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Anulaciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Invitaciones_Mesas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Combinados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfAbc_Plus As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Tickets_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents InfPlus_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Resumen_Iva As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Anulaciones_Mesas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Caja_Por_Conceptos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Facturas_Rectificativas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents UncheckAllButton As System.Windows.Forms.Button
    Friend WithEvents CheckAllButton As System.Windows.Forms.Button
    Friend WithEvents Abonos_Documentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CloseDayGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Al_Cerrar_Dia_Sin_Turno As CapaUtil.TellaNoEditorOption
    Friend WithEvents Al_Cerrar_Dia_Con_Turno As CapaUtil.TellaNoEditorOption
    Friend WithEvents Descuentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Articulos_Horas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Detalle_Horas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Plus_Descuentos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Num_Decimales_Unidades_Venta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Num_Decimales_Precio_Venta As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PriceDecimalsLabel As System.Windows.Forms.Label
    Friend WithEvents Resumen_Diario As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Proporciones As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Al_Cerrar_Dia_Sin_TurnoLabel As System.Windows.Forms.Label
    Friend WithEvents Al_Cerrar_Dia_Con_TurnoLabel As System.Windows.Forms.Label
    Friend WithEvents UnitDecimalsLabel As System.Windows.Forms.Label
    Private Label4 As System.Windows.Forms.Label
    Friend WithEvents InfDepartamentos_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EnPlus_HeredarColorDepar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ControlFiscalActivo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DocumentsBySerieCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupedDocumentsBySerieCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AbonosFollowUpCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ImporteMaximoFacturarComanda As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Opcion_Buscador As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Numero_Cocina As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents KitchenNumberLabel As System.Windows.Forms.Label
    Friend WithEvents LblDigitos_Numero_Cocina As System.Windows.Forms.Label
    Friend WithEvents Digitos_Numero_Cocina As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Nombre_Impuesto_Largo As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LblNombre_Impuesto_Corto As System.Windows.Forms.Label
    Friend WithEvents Nombre_Impuesto_Corto As CapaUtil.TellaNoEditorTexto
    Friend WithEvents LongTaxNameLabel As System.Windows.Forms.Label
    Friend WithEvents ControlFiscalTipo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents SellerNifEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents lblNifDefectoVendedor As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Departamentos_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents IvaAbonos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Plus_Depar_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Plus_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Departamentos_General As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Plus_Empleados As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Abc_Plus As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
