<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormasDePagoForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NoAbrirCajon = New CapaUtil.TellaNoEditorCheck()
        Me.FormasDePagoBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormasDePagoDataSet = New CapaDatos.DsFormasDePago()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.Sumar_Importe_Aviso_Caja = New CapaUtil.TellaNoEditorCheck()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Transferencia_Bancaria = New CapaUtil.TellaNoEditorCheck()
        Me.EmitirVencimientos_SinRecibos = New CapaUtil.TellaNoEditorCheck()
        Me.Recibo_Bancario = New CapaUtil.TellaNoEditorCheck()
        Me.LblFinanciacion = New System.Windows.Forms.Label()
        Me.Financiacion = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDto_Pronto_Pago = New System.Windows.Forms.Label()
        Me.Dto_Pronto_Pago = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDias_Entre_Vencimientos = New System.Windows.Forms.Label()
        Me.Dias_Entre_Vencimientos = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDias_Hasta_Primer_Vencimiento = New System.Windows.Forms.Label()
        Me.Dias_Hasta_Primer_Vencimiento = New CapaUtil.TellaNoEditorNumerico()
        Me.LblNum_Vencimientos = New System.Windows.Forms.Label()
        Me.Num_Vencimientos = New CapaUtil.TellaNoEditorNumerico()
        Me.PaymentSpecsTab = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TipoPasarelaWebLabel = New System.Windows.Forms.Label()
        Me.Tipo_Pasarela_Web = New CapaUtil.TellaNoEditorCombo()
        Me.FP_SinCambio = New CapaUtil.TellaNoEditorCheck()
        Me.TipoPasarelaLabel = New System.Windows.Forms.Label()
        Me.Tipo_Pasarela = New CapaUtil.TellaNoEditorCombo()
        Me.Pagos_No_Acumulables = New CapaUtil.TellaNoEditorCheck()
        Me.FormaPagoDestinoSearch = New CapaUtil.TellaNoBotonBuscador()
        Me.FormaPagoDestinoDisplay = New CapaUtil.TellaNoLabelAsociado()
        Me.LblFormaPago_Destino = New System.Windows.Forms.Label()
        Me.FormaPago_Destino = New CapaUtil.TellaNoEditorNumerico()
        Me.TipoFpLabel = New System.Windows.Forms.Label()
        Me.Tipo_FP = New CapaUtil.TellaNoEditorOption()
        Me.DivisasTab = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Activar_Divisa_Gibraltar = New CapaUtil.TellaNoEditorCheck()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UnaLibra_x_Euros_Gibraltar = New CapaUtil.TellaNoEditorNumerico()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.FormasDePagoBinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormasDePagoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Financiacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dto_Pronto_Pago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dias_Entre_Vencimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dias_Hasta_Primer_Vencimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Vencimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentSpecsTab.SuspendLayout()
        CType(Me.Tipo_Pasarela_Web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_Pasarela, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormaPago_Destino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo_FP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DivisasTab.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.UnaLibra_x_Euros_Gibraltar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(724, 517)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NoAbrirCajon)
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl1.Controls.Add(Me.Sumar_Importe_Aviso_Caja)
        Me.UltraTabPageControl1.Controls.Add(Me.LblDescripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.LblCodigo)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(706, 416)
        '
        'NoAbrirCajon
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.NoAbrirCajon.Appearance = Appearance12
        Me.NoAbrirCajon.BackColor = System.Drawing.Color.Transparent
        Me.NoAbrirCajon.BitAsociado = 0
        Me.NoAbrirCajon.BloquearEdicion = False
        Me.NoAbrirCajon.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NoAbrirCajon.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "NoAbrirCajon", True))
        Me.NoAbrirCajon.Location = New System.Drawing.Point(27, 259)
        Me.NoAbrirCajon.Name = "NoAbrirCajon"
        Me.NoAbrirCajon.Size = New System.Drawing.Size(259, 20)
        Me.NoAbrirCajon.TabIndex = 83
        Me.NoAbrirCajon.Text = "No Abrir Cajón al Cerrar Documento"
        '
        'FormasDePagoBinding
        '
        Me.FormasDePagoBinding.DataMember = "FormasDePago"
        Me.FormasDePagoBinding.DataSource = Me.FormasDePagoDataSet
        '
        'FormasDePagoDataSet
        '
        Me.FormasDePagoDataSet.DataSetName = "DsFormasDePago"
        Me.FormasDePagoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(327, 121)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 82
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Sumar_Importe_Aviso_Caja
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Sumar_Importe_Aviso_Caja.Appearance = Appearance1
        Me.Sumar_Importe_Aviso_Caja.BackColor = System.Drawing.Color.Transparent
        Me.Sumar_Importe_Aviso_Caja.BitAsociado = 0
        Me.Sumar_Importe_Aviso_Caja.BloquearEdicion = False
        Me.Sumar_Importe_Aviso_Caja.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Sumar_Importe_Aviso_Caja.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "Sumar_Importe_Aviso_Caja", True))
        Me.Sumar_Importe_Aviso_Caja.Location = New System.Drawing.Point(27, 222)
        Me.Sumar_Importe_Aviso_Caja.Name = "Sumar_Importe_Aviso_Caja"
        Me.Sumar_Importe_Aviso_Caja.Size = New System.Drawing.Size(259, 20)
        Me.Sumar_Importe_Aviso_Caja.TabIndex = 11
        Me.Sumar_Importe_Aviso_Caja.Text = "Sumar Importe Para Aviso de Caja"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.BackColor = System.Drawing.Color.Transparent
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(24, 172)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(268, 168)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(415, 22)
        Me.Descripcion.TabIndex = 3
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(24, 125)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(268, 121)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(53, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Label1)
        Me.UltraTabPageControl2.Controls.Add(Me.Transferencia_Bancaria)
        Me.UltraTabPageControl2.Controls.Add(Me.EmitirVencimientos_SinRecibos)
        Me.UltraTabPageControl2.Controls.Add(Me.Recibo_Bancario)
        Me.UltraTabPageControl2.Controls.Add(Me.LblFinanciacion)
        Me.UltraTabPageControl2.Controls.Add(Me.Financiacion)
        Me.UltraTabPageControl2.Controls.Add(Me.LblDto_Pronto_Pago)
        Me.UltraTabPageControl2.Controls.Add(Me.Dto_Pronto_Pago)
        Me.UltraTabPageControl2.Controls.Add(Me.LblDias_Entre_Vencimientos)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Entre_Vencimientos)
        Me.UltraTabPageControl2.Controls.Add(Me.LblDias_Hasta_Primer_Vencimiento)
        Me.UltraTabPageControl2.Controls.Add(Me.Dias_Hasta_Primer_Vencimiento)
        Me.UltraTabPageControl2.Controls.Add(Me.LblNum_Vencimientos)
        Me.UltraTabPageControl2.Controls.Add(Me.Num_Vencimientos)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(706, 416)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(104, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "(para pagos de facturas de compra)"
        '
        'Transferencia_Bancaria
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.Transferencia_Bancaria.Appearance = Appearance2
        Me.Transferencia_Bancaria.BackColor = System.Drawing.Color.Transparent
        Me.Transferencia_Bancaria.BitAsociado = 0
        Me.Transferencia_Bancaria.BloquearEdicion = False
        Me.Transferencia_Bancaria.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Transferencia_Bancaria.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "Transferencia_Bancaria", True))
        Me.Transferencia_Bancaria.Location = New System.Drawing.Point(103, 290)
        Me.Transferencia_Bancaria.Name = "Transferencia_Bancaria"
        Me.Transferencia_Bancaria.Size = New System.Drawing.Size(227, 17)
        Me.Transferencia_Bancaria.TabIndex = 15
        Me.Transferencia_Bancaria.Text = "Transferencia bancaria "
        '
        'EmitirVencimientos_SinRecibos
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.EmitirVencimientos_SinRecibos.Appearance = Appearance3
        Me.EmitirVencimientos_SinRecibos.BackColor = System.Drawing.Color.Transparent
        Me.EmitirVencimientos_SinRecibos.BitAsociado = 0
        Me.EmitirVencimientos_SinRecibos.BloquearEdicion = False
        Me.EmitirVencimientos_SinRecibos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmitirVencimientos_SinRecibos.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "EmitirVencimientos_SinRecibos", True))
        Me.EmitirVencimientos_SinRecibos.Location = New System.Drawing.Point(103, 255)
        Me.EmitirVencimientos_SinRecibos.Name = "EmitirVencimientos_SinRecibos"
        Me.EmitirVencimientos_SinRecibos.Size = New System.Drawing.Size(335, 20)
        Me.EmitirVencimientos_SinRecibos.TabIndex = 14
        Me.EmitirVencimientos_SinRecibos.Text = "Emitir vencimientos aunque no sea recibo bancario"
        '
        'Recibo_Bancario
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Me.Recibo_Bancario.Appearance = Appearance4
        Me.Recibo_Bancario.BackColor = System.Drawing.Color.Transparent
        Me.Recibo_Bancario.BitAsociado = 0
        Me.Recibo_Bancario.BloquearEdicion = False
        Me.Recibo_Bancario.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Recibo_Bancario.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "Recibo_Bancario", True))
        Me.Recibo_Bancario.Location = New System.Drawing.Point(380, 143)
        Me.Recibo_Bancario.Name = "Recibo_Bancario"
        Me.Recibo_Bancario.Size = New System.Drawing.Size(188, 20)
        Me.Recibo_Bancario.TabIndex = 13
        Me.Recibo_Bancario.Text = "Recibo Bancario"
        '
        'LblFinanciacion
        '
        Me.LblFinanciacion.AutoSize = True
        Me.LblFinanciacion.BackColor = System.Drawing.Color.Transparent
        Me.LblFinanciacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFinanciacion.Location = New System.Drawing.Point(377, 204)
        Me.LblFinanciacion.Name = "LblFinanciacion"
        Me.LblFinanciacion.Size = New System.Drawing.Size(107, 15)
        Me.LblFinanciacion.TabIndex = 8
        Me.LblFinanciacion.Text = "% de Financiación"
        '
        'Financiacion
        '
        Me.Financiacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Financiacion", True))
        Me.Financiacion.Location = New System.Drawing.Point(553, 202)
        Me.Financiacion.Name = "Financiacion"
        Me.Financiacion.Size = New System.Drawing.Size(54, 22)
        Me.Financiacion.TabIndex = 9
        Me.Financiacion.Value = 0
        '
        'LblDto_Pronto_Pago
        '
        Me.LblDto_Pronto_Pago.AutoSize = True
        Me.LblDto_Pronto_Pago.BackColor = System.Drawing.Color.Transparent
        Me.LblDto_Pronto_Pago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDto_Pronto_Pago.Location = New System.Drawing.Point(100, 204)
        Me.LblDto_Pronto_Pago.Name = "LblDto_Pronto_Pago"
        Me.LblDto_Pronto_Pago.Size = New System.Drawing.Size(141, 15)
        Me.LblDto_Pronto_Pago.TabIndex = 6
        Me.LblDto_Pronto_Pago.Text = "Descuento Pronto Pago"
        '
        'Dto_Pronto_Pago
        '
        Me.Dto_Pronto_Pago.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Dto_Pronto_Pago", True))
        Me.Dto_Pronto_Pago.Location = New System.Drawing.Point(276, 202)
        Me.Dto_Pronto_Pago.Name = "Dto_Pronto_Pago"
        Me.Dto_Pronto_Pago.Size = New System.Drawing.Size(54, 22)
        Me.Dto_Pronto_Pago.TabIndex = 7
        Me.Dto_Pronto_Pago.Value = 0
        '
        'LblDias_Entre_Vencimientos
        '
        Me.LblDias_Entre_Vencimientos.AutoSize = True
        Me.LblDias_Entre_Vencimientos.BackColor = System.Drawing.Color.Transparent
        Me.LblDias_Entre_Vencimientos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDias_Entre_Vencimientos.Location = New System.Drawing.Point(100, 145)
        Me.LblDias_Entre_Vencimientos.Name = "LblDias_Entre_Vencimientos"
        Me.LblDias_Entre_Vencimientos.Size = New System.Drawing.Size(145, 15)
        Me.LblDias_Entre_Vencimientos.TabIndex = 4
        Me.LblDias_Entre_Vencimientos.Text = "Días Entre Vencimientos"
        '
        'Dias_Entre_Vencimientos
        '
        Me.Dias_Entre_Vencimientos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Dias_Entre_Vencimientos", True))
        Me.Dias_Entre_Vencimientos.Location = New System.Drawing.Point(276, 143)
        Me.Dias_Entre_Vencimientos.Name = "Dias_Entre_Vencimientos"
        Me.Dias_Entre_Vencimientos.Size = New System.Drawing.Size(54, 22)
        Me.Dias_Entre_Vencimientos.TabIndex = 5
        Me.Dias_Entre_Vencimientos.Value = 0
        '
        'LblDias_Hasta_Primer_Vencimiento
        '
        Me.LblDias_Hasta_Primer_Vencimiento.AutoSize = True
        Me.LblDias_Hasta_Primer_Vencimiento.BackColor = System.Drawing.Color.Transparent
        Me.LblDias_Hasta_Primer_Vencimiento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDias_Hasta_Primer_Vencimiento.Location = New System.Drawing.Point(377, 89)
        Me.LblDias_Hasta_Primer_Vencimiento.Name = "LblDias_Hasta_Primer_Vencimiento"
        Me.LblDias_Hasta_Primer_Vencimiento.Size = New System.Drawing.Size(132, 15)
        Me.LblDias_Hasta_Primer_Vencimiento.TabIndex = 2
        Me.LblDias_Hasta_Primer_Vencimiento.Text = "Días al 1º Vencimiento"
        '
        'Dias_Hasta_Primer_Vencimiento
        '
        Me.Dias_Hasta_Primer_Vencimiento.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Dias_Hasta_Primer_Vencimiento", True))
        Me.Dias_Hasta_Primer_Vencimiento.Location = New System.Drawing.Point(553, 87)
        Me.Dias_Hasta_Primer_Vencimiento.Name = "Dias_Hasta_Primer_Vencimiento"
        Me.Dias_Hasta_Primer_Vencimiento.Size = New System.Drawing.Size(54, 22)
        Me.Dias_Hasta_Primer_Vencimiento.TabIndex = 3
        Me.Dias_Hasta_Primer_Vencimiento.Value = 0
        '
        'LblNum_Vencimientos
        '
        Me.LblNum_Vencimientos.AutoSize = True
        Me.LblNum_Vencimientos.BackColor = System.Drawing.Color.Transparent
        Me.LblNum_Vencimientos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNum_Vencimientos.Location = New System.Drawing.Point(100, 89)
        Me.LblNum_Vencimientos.Name = "LblNum_Vencimientos"
        Me.LblNum_Vencimientos.Size = New System.Drawing.Size(149, 15)
        Me.LblNum_Vencimientos.TabIndex = 0
        Me.LblNum_Vencimientos.Text = "Número de Vencimientos"
        '
        'Num_Vencimientos
        '
        Me.Num_Vencimientos.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Num_Vencimientos", True))
        Me.Num_Vencimientos.Location = New System.Drawing.Point(276, 87)
        Me.Num_Vencimientos.Name = "Num_Vencimientos"
        Me.Num_Vencimientos.Size = New System.Drawing.Size(54, 22)
        Me.Num_Vencimientos.TabIndex = 1
        Me.Num_Vencimientos.Value = 0
        '
        'PaymentSpecsTab
        '
        Me.PaymentSpecsTab.Controls.Add(Me.TipoPasarelaWebLabel)
        Me.PaymentSpecsTab.Controls.Add(Me.Tipo_Pasarela_Web)
        Me.PaymentSpecsTab.Controls.Add(Me.FP_SinCambio)
        Me.PaymentSpecsTab.Controls.Add(Me.TipoPasarelaLabel)
        Me.PaymentSpecsTab.Controls.Add(Me.Tipo_Pasarela)
        Me.PaymentSpecsTab.Controls.Add(Me.Pagos_No_Acumulables)
        Me.PaymentSpecsTab.Controls.Add(Me.FormaPagoDestinoSearch)
        Me.PaymentSpecsTab.Controls.Add(Me.FormaPagoDestinoDisplay)
        Me.PaymentSpecsTab.Controls.Add(Me.LblFormaPago_Destino)
        Me.PaymentSpecsTab.Controls.Add(Me.FormaPago_Destino)
        Me.PaymentSpecsTab.Controls.Add(Me.TipoFpLabel)
        Me.PaymentSpecsTab.Controls.Add(Me.Tipo_FP)
        Me.PaymentSpecsTab.Location = New System.Drawing.Point(1, 23)
        Me.PaymentSpecsTab.Name = "UltraTabPageControl4"
        Me.PaymentSpecsTab.Size = New System.Drawing.Size(706, 416)
        '
        'TipoPasarelaWebLabel
        '
        Me.TipoPasarelaWebLabel.AutoSize = True
        Me.TipoPasarelaWebLabel.BackColor = System.Drawing.Color.Transparent
        Me.TipoPasarelaWebLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoPasarelaWebLabel.Location = New System.Drawing.Point(380, 137)
        Me.TipoPasarelaWebLabel.Name = "TipoPasarelaWebLabel"
        Me.TipoPasarelaWebLabel.Size = New System.Drawing.Size(131, 15)
        Me.TipoPasarelaWebLabel.TabIndex = 441
        Me.TipoPasarelaWebLabel.Text = "Tipo de Pasarela Web"
        '
        'Tipo_Pasarela_Web
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.Tipo_Pasarela_Web.Appearance = Appearance5
        Me.Tipo_Pasarela_Web.BackColor = System.Drawing.Color.White
        Me.Tipo_Pasarela_Web.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Tipo_Pasarela_Web", True))
        Me.Tipo_Pasarela_Web.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.Tipo_Pasarela_Web.Location = New System.Drawing.Point(383, 158)
        Me.Tipo_Pasarela_Web.Name = "Tipo_Pasarela_Web"
        Me.Tipo_Pasarela_Web.Size = New System.Drawing.Size(228, 22)
        Me.Tipo_Pasarela_Web.TabIndex = 440
        '
        'FP_SinCambio
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.FP_SinCambio.Appearance = Appearance6
        Me.FP_SinCambio.BackColor = System.Drawing.Color.Transparent
        Me.FP_SinCambio.BitAsociado = 0
        Me.FP_SinCambio.BloquearEdicion = False
        Me.FP_SinCambio.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FP_SinCambio.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "FP_SinCambio", True))
        Me.FP_SinCambio.Location = New System.Drawing.Point(36, 340)
        Me.FP_SinCambio.Name = "FP_SinCambio"
        Me.FP_SinCambio.Size = New System.Drawing.Size(355, 20)
        Me.FP_SinCambio.TabIndex = 439
        Me.FP_SinCambio.Text = "Forma de Pago sin devolución de cambio"
        '
        'TipoPasarelaLabel
        '
        Me.TipoPasarelaLabel.AutoSize = True
        Me.TipoPasarelaLabel.BackColor = System.Drawing.Color.Transparent
        Me.TipoPasarelaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoPasarelaLabel.Location = New System.Drawing.Point(380, 42)
        Me.TipoPasarelaLabel.Name = "TipoPasarelaLabel"
        Me.TipoPasarelaLabel.Size = New System.Drawing.Size(102, 15)
        Me.TipoPasarelaLabel.TabIndex = 438
        Me.TipoPasarelaLabel.Text = "Tipo de Pasarela"
        '
        'Tipo_Pasarela
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.Tipo_Pasarela.Appearance = Appearance7
        Me.Tipo_Pasarela.BackColor = System.Drawing.Color.White
        Me.Tipo_Pasarela.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Tipo_Pasarela", True))
        Me.Tipo_Pasarela.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.Tipo_Pasarela.Location = New System.Drawing.Point(383, 63)
        Me.Tipo_Pasarela.Name = "Tipo_Pasarela"
        Me.Tipo_Pasarela.Size = New System.Drawing.Size(227, 22)
        Me.Tipo_Pasarela.TabIndex = 437
        '
        'Pagos_No_Acumulables
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.Pagos_No_Acumulables.Appearance = Appearance18
        Me.Pagos_No_Acumulables.BackColor = System.Drawing.Color.Transparent
        Me.Pagos_No_Acumulables.BitAsociado = 0
        Me.Pagos_No_Acumulables.BloquearEdicion = False
        Me.Pagos_No_Acumulables.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Pagos_No_Acumulables.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "Pagos_No_Acumulables", True))
        Me.Pagos_No_Acumulables.Location = New System.Drawing.Point(36, 366)
        Me.Pagos_No_Acumulables.Name = "Pagos_No_Acumulables"
        Me.Pagos_No_Acumulables.Size = New System.Drawing.Size(355, 20)
        Me.Pagos_No_Acumulables.TabIndex = 435
        Me.Pagos_No_Acumulables.Text = "Pagos no acumulables en documentos"
        Me.Pagos_No_Acumulables.Visible = False
        '
        'FormaPagoDestinoSearch
        '
        Me.FormaPagoDestinoSearch.CausesValidation = False
        Me.FormaPagoDestinoSearch.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoDestinoSearch.Cfg02_TablaSQL = Nothing
        Me.FormaPagoDestinoSearch.Cfg03_ColumnasSQL = "*"
        Me.FormaPagoDestinoSearch.Cfg04_WhereSQL = ""
        Me.FormaPagoDestinoSearch.Cfg05_OrderBySQL = ""
        Me.FormaPagoDestinoSearch.Cfg06_Enlazado_A_Clave = False
        Me.FormaPagoDestinoSearch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoDestinoSearch.Location = New System.Drawing.Point(299, 294)
        Me.FormaPagoDestinoSearch.Name = "FormaPagoDestinoBuscar"
        Me.FormaPagoDestinoSearch.Size = New System.Drawing.Size(35, 20)
        Me.FormaPagoDestinoSearch.TabIndex = 434
        Me.FormaPagoDestinoSearch.TabStop = False
        Me.FormaPagoDestinoSearch.Text = "..."
        Me.FormaPagoDestinoSearch.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FormaPagoDestinoSearch.UseVisualStyleBackColor = True
        '
        'FormaPagoDestinoDisplay
        '
        Me.FormaPagoDestinoDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FormaPagoDestinoDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormaPagoDestinoDisplay.Cfg01_ControlEnlace = Nothing
        Me.FormaPagoDestinoDisplay.cfg02_TablaLectura = Nothing
        Me.FormaPagoDestinoDisplay.cfg03_ColumnaLectura = Nothing
        Me.FormaPagoDestinoDisplay.cfg04_ColumnaMostrar = Nothing
        Me.FormaPagoDestinoDisplay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagoDestinoDisplay.Location = New System.Drawing.Point(340, 294)
        Me.FormaPagoDestinoDisplay.Name = "ZlbFormaPagoDestino"
        Me.FormaPagoDestinoDisplay.Size = New System.Drawing.Size(302, 20)
        Me.FormaPagoDestinoDisplay.TabIndex = 433
        Me.FormaPagoDestinoDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FormaPagoDestinoDisplay.UseMnemonic = False
        '
        'LblFormaPago_Destino
        '
        Me.LblFormaPago_Destino.AutoSize = True
        Me.LblFormaPago_Destino.BackColor = System.Drawing.Color.Transparent
        Me.LblFormaPago_Destino.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFormaPago_Destino.Location = New System.Drawing.Point(33, 296)
        Me.LblFormaPago_Destino.Name = "LblFormaPago_Destino"
        Me.LblFormaPago_Destino.Size = New System.Drawing.Size(155, 15)
        Me.LblFormaPago_Destino.TabIndex = 7
        Me.LblFormaPago_Destino.Text = "Forma de Pago de Destino"
        '
        'FormaPago_Destino
        '
        Me.FormaPago_Destino.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "FormaPago_Destino", True))
        Me.FormaPago_Destino.Location = New System.Drawing.Point(231, 293)
        Me.FormaPago_Destino.Name = "FormaPago_Destino"
        Me.FormaPago_Destino.Size = New System.Drawing.Size(55, 22)
        Me.FormaPago_Destino.TabIndex = 5
        Me.FormaPago_Destino.Value = Nothing
        '
        'TipoFpLabel
        '
        Me.TipoFpLabel.AutoSize = True
        Me.TipoFpLabel.BackColor = System.Drawing.Color.Transparent
        Me.TipoFpLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipoFpLabel.Location = New System.Drawing.Point(33, 17)
        Me.TipoFpLabel.Name = "LblTipo_FP"
        Me.TipoFpLabel.Size = New System.Drawing.Size(31, 15)
        Me.TipoFpLabel.TabIndex = 0
        Me.TipoFpLabel.Text = "Tipo"
        '
        'Tipo_FP
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.Tipo_FP.Appearance = Appearance8
        Me.Tipo_FP.BackColor = System.Drawing.Color.Transparent
        Me.Tipo_FP.BloquearEdicion = False
        Me.Tipo_FP.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Tipo_FP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "Tipo_FP", True))
        Me.Tipo_FP.ItemAppearance = Appearance9
        Appearance10.FontData.Name = "Arial"
        ValueListItem1.Appearance = Appearance10
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Sin Especificar"
        Appearance11.FontData.Name = "Arial"
        ValueListItem2.Appearance = Appearance11
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Traspaso Hotel "
        Appearance13.FontData.Name = "Arial"
        ValueListItem3.Appearance = Appearance13
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Tarjeta Prepago "
        Appearance14.FontData.Name = "Arial"
        ValueListItem4.Appearance = Appearance14
        ValueListItem4.DataValue = 4
        ValueListItem4.DisplayText = "Vales Emitidos "
        Appearance15.FontData.Name = "Arial"
        ValueListItem5.Appearance = Appearance15
        ValueListItem5.DataValue = 5
        ValueListItem5.DisplayText = "Vales Recibidos"
        Appearance16.FontData.Name = "Arial"
        ValueListItem6.Appearance = Appearance16
        ValueListItem6.DataValue = 6
        ValueListItem6.DisplayText = "Pago con Puntos "
        ValueListItem8.DataValue = 8
        ValueListItem8.DisplayText = "Pasarela de Pago "
        ValueListItem9.DataValue = 9
        ValueListItem9.DisplayText = "Pago con Cheque Regalo"
        ValueListItem10.DataValue = 10
        ValueListItem10.DisplayText = "Emitir Cheque Regalo "
        ValueListItem11.DataValue = 11
        ValueListItem11.DisplayText = "easyGOband"
        ValueListItem12.DataValue = 12
        ValueListItem12.DisplayText = "Efectivo Auxiliar para Android"
        ValueListItem13.DataValue = 13
        ValueListItem13.DisplayText = "Pasarela de Pago Web "
        ValueListItem14.DataValue = 14
        ValueListItem14.DisplayText = "Pasarela en AndroidHandy"
        Me.Tipo_FP.Items.Add(ValueListItem1)
        Me.Tipo_FP.Items.Add(ValueListItem2)
        Me.Tipo_FP.Items.Add(ValueListItem3)
        Me.Tipo_FP.Items.Add(ValueListItem4)
        Me.Tipo_FP.Items.Add(ValueListItem5)
        Me.Tipo_FP.Items.Add(ValueListItem6)
        Me.Tipo_FP.Items.Add(ValueListItem8)
        Me.Tipo_FP.Items.Add(ValueListItem9)
        Me.Tipo_FP.Items.Add(ValueListItem10)
        Me.Tipo_FP.Items.Add(ValueListItem11)
        Me.Tipo_FP.Items.Add(ValueListItem12)
        Me.Tipo_FP.Items.Add(ValueListItem13)
        Me.Tipo_FP.Items.Add(ValueListItem14)
        Me.Tipo_FP.ItemSpacingVertical = 5
        Me.Tipo_FP.Location = New System.Drawing.Point(104, 15)
        Me.Tipo_FP.Name = "Tipo_FP"
        Me.Tipo_FP.Size = New System.Drawing.Size(204, 267)
        Me.Tipo_FP.TabIndex = 1
        '
        'DivisasTab
        '
        Me.DivisasTab.Controls.Add(Me.GroupBox2)
        Me.DivisasTab.Location = New System.Drawing.Point(-10000, -10000)
        Me.DivisasTab.Name = "UltraTabPageControl3"
        Me.DivisasTab.Size = New System.Drawing.Size(706, 416)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Activar_Divisa_Gibraltar)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.UnaLibra_x_Euros_Gibraltar)
        Me.GroupBox2.Location = New System.Drawing.Point(43, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 146)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'Activar_Divisa_Gibraltar
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.Activar_Divisa_Gibraltar.Appearance = Appearance19
        Me.Activar_Divisa_Gibraltar.BackColor = System.Drawing.Color.Transparent
        Me.Activar_Divisa_Gibraltar.BitAsociado = 0
        Me.Activar_Divisa_Gibraltar.BloquearEdicion = False
        Me.Activar_Divisa_Gibraltar.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.FormasDePagoBinding, "Activar_Divisa_Gibraltar", True))
        Me.Activar_Divisa_Gibraltar.Location = New System.Drawing.Point(101, 30)
        Me.Activar_Divisa_Gibraltar.Name = "Activar_Divisa_Gibraltar"
        Me.Activar_Divisa_Gibraltar.Size = New System.Drawing.Size(120, 20)
        Me.Activar_Divisa_Gibraltar.TabIndex = 1
        Me.Activar_Divisa_Gibraltar.Text = "Activar Divisa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(354, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Euros"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(98, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "1 Libra corresponde a "
        '
        'UnaLibra_x_Euros_Gibraltar
        '
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColorDisabled = System.Drawing.Color.White
        Appearance20.FontData.BoldAsString = "False"
        Me.UnaLibra_x_Euros_Gibraltar.Appearance = Appearance20
        Me.UnaLibra_x_Euros_Gibraltar.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormasDePagoBinding, "UnaLibra_x_Euros_Gibraltar", True))
        Me.UnaLibra_x_Euros_Gibraltar.Location = New System.Drawing.Point(248, 89)
        Me.UnaLibra_x_Euros_Gibraltar.Name = "UnaLibra_x_Euros_Gibraltar"
        Me.UnaLibra_x_Euros_Gibraltar.Size = New System.Drawing.Size(100, 22)
        Me.UnaLibra_x_Euros_Gibraltar.TabIndex = 8
        Me.UnaLibra_x_Euros_Gibraltar.Value = Nothing
        '
        'TabControl
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance17
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Me.TabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance21.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.White
        Appearance22.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance22.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance22
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.TabControl.Controls.Add(Me.PaymentSpecsTab)
        Me.TabControl.Controls.Add(Me.DivisasTab)
        Me.TabControl.Location = New System.Drawing.Point(7, 47)
        Me.TabControl.Name = "Pestanya"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(710, 442)
        Me.TabControl.TabIndex = 30
        UltraTab7.TabPage = Me.UltraTabPageControl1
        UltraTab7.Text = "Datos Generales"
        Appearance23.BackColor = System.Drawing.Color.White
        UltraTab1.ActiveAppearance = Appearance23
        UltraTab1.Key = "Facturacion"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Datos Facturación"
        UltraTab2.TabPage = Me.PaymentSpecsTab
        UltraTab2.Text = "Especificaciones"
        UltraTab3.Key = "Divisas"
        UltraTab3.TabPage = Me.DivisasTab
        UltraTab3.Text = "Parámetros Divisas"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab7, UltraTab1, UltraTab2, UltraTab3})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(706, 416)
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 492)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(724, 25)
        Me.BottomToolStrip.TabIndex = 34
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'FormFormasDePago
        '
        Me.ClientSize = New System.Drawing.Size(724, 517)
        Me.Name = "FormFormasDePago"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.FormasDePagoBinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormasDePagoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.Financiacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dto_Pronto_Pago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dias_Entre_Vencimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dias_Hasta_Primer_Vencimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Vencimientos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentSpecsTab.ResumeLayout(False)
        Me.PaymentSpecsTab.PerformLayout()
        CType(Me.Tipo_Pasarela_Web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_Pasarela, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormaPago_Destino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo_FP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DivisasTab.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.UnaLibra_x_Euros_Gibraltar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PaymentSpecsTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FormasDePagoBinding As System.Windows.Forms.BindingSource
    Friend WithEvents FormasDePagoDataSet As CapaDatos.DsFormasDePago
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Recibo_Bancario As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Financiacion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dto_Pronto_Pago As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dias_Entre_Vencimientos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Dias_Hasta_Primer_Vencimiento As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Num_Vencimientos As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Sumar_Importe_Aviso_Caja As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Tipo_FP As CapaUtil.TellaNoEditorOption
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblFinanciacion As System.Windows.Forms.Label
    Friend WithEvents LblDto_Pronto_Pago As System.Windows.Forms.Label
    Friend WithEvents LblDias_Entre_Vencimientos As System.Windows.Forms.Label
    Friend WithEvents LblDias_Hasta_Primer_Vencimiento As System.Windows.Forms.Label
    Friend WithEvents LblNum_Vencimientos As System.Windows.Forms.Label
    Friend WithEvents TipoFpLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblFormaPago_Destino As System.Windows.Forms.Label
    Friend WithEvents FormaPago_Destino As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FormaPagoDestinoSearch As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FormaPagoDestinoDisplay As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Pagos_No_Acumulables As CapaUtil.TellaNoEditorCheck
    Friend WithEvents EmitirVencimientos_SinRecibos As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoPasarelaLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Pasarela As CapaUtil.TellaNoEditorCombo
    Friend WithEvents FP_SinCambio As CapaUtil.TellaNoEditorCheck
    Friend WithEvents DivisasTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UnaLibra_x_Euros_Gibraltar As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Activar_Divisa_Gibraltar As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TipoPasarelaWebLabel As System.Windows.Forms.Label
    Friend WithEvents Tipo_Pasarela_Web As CapaUtil.TellaNoEditorCombo
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NoAbrirCajon As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Transferencia_Bancaria As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label1 As Label
End Class
