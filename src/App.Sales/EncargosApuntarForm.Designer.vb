<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EncargosApuntarForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LibretaEncargos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario1")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario1")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario2")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario2")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Comentario3")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario3")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds_Comentario3")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelTipos = New System.Windows.Forms.Panel()
        Me.BotonTipo9 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo8 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo7 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo6 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo5 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo4 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo3 = New CapaUtil.TellaNoBotonClick()
        Me.BotonTipo2 = New CapaUtil.TellaNoBotonClick()
        Me.LabelFormaPagoValor = New System.Windows.Forms.Label()
        Me.LabelFormaPago = New System.Windows.Forms.Label()
        Me.BotonFormaPago = New CapaUtil.TellaNoBotonClick()
        Me.EtiquetaEntregaCuenta = New CapaUtil.TellaNoLabelFormat()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelDescFormaPago = New System.Windows.Forms.Label()
        Me.BotonEntregaCuenta = New CapaUtil.TellaNoBotonClick()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BotonTipo1 = New CapaUtil.TellaNoBotonClick()
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick()
        Me.LblNombreCliente = New System.Windows.Forms.Label()
        Me.LabelCodCliente = New System.Windows.Forms.Label()
        Me.LabelCliente = New System.Windows.Forms.Label()
        Me.BotonCodCliente = New CapaUtil.TellaNoBotonClick()
        Me.BotonFecha = New CapaUtil.TellaNoBotonClick()
        Me.EtiquetaFecha = New CapaUtil.TellaNoLabelFormat()
        Me.BotonPedirCentral = New CapaUtil.TellaNoBotonSinFoco()
        Me.LabelFecha = New System.Windows.Forms.Label()
        Me.BotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonComprobante = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelGrid = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatosLibretaEncargos = New CapaDatos.DsLibretaEncargos()
        Me.BotonFin = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonInicio = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonBajar = New CapaUtil.TellaNoBotonSinFoco()
        Me.BotonSubir = New CapaUtil.TellaNoBotonSinFoco()
        Me.EtiquetaPendiente = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EtiquetaACuenta = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiquetaImporte = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelTipos.SuspendLayout()
        Me.PanelGrid.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatosLibretaEncargos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.BotonAceptar)
        Me.PanelPie.Controls.Add(Me.BotonComprobante)
        Me.PanelPie.Controls.Add(Me.BotonCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 563)
        Me.PanelPie.Size = New System.Drawing.Size(816, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelGrid)
        Me.PanelPpal.Controls.Add(Me.PanelTipos)
        Me.PanelPpal.Size = New System.Drawing.Size(816, 632)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelTipos, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelTipos
        '
        Me.PanelTipos.BackColor = System.Drawing.Color.White
        Me.PanelTipos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTipos.Controls.Add(Me.BotonTipo9)
        Me.PanelTipos.Controls.Add(Me.BotonTipo8)
        Me.PanelTipos.Controls.Add(Me.BotonTipo7)
        Me.PanelTipos.Controls.Add(Me.BotonTipo6)
        Me.PanelTipos.Controls.Add(Me.BotonTipo5)
        Me.PanelTipos.Controls.Add(Me.BotonTipo4)
        Me.PanelTipos.Controls.Add(Me.BotonTipo3)
        Me.PanelTipos.Controls.Add(Me.BotonTipo2)
        Me.PanelTipos.Controls.Add(Me.LabelFormaPagoValor)
        Me.PanelTipos.Controls.Add(Me.LabelFormaPago)
        Me.PanelTipos.Controls.Add(Me.BotonFormaPago)
        Me.PanelTipos.Controls.Add(Me.EtiquetaEntregaCuenta)
        Me.PanelTipos.Controls.Add(Me.Label8)
        Me.PanelTipos.Controls.Add(Me.LabelDescFormaPago)
        Me.PanelTipos.Controls.Add(Me.BotonEntregaCuenta)
        Me.PanelTipos.Controls.Add(Me.Label6)
        Me.PanelTipos.Controls.Add(Me.BotonTipo1)
        Me.PanelTipos.Controls.Add(Me.BtnNombreCliente)
        Me.PanelTipos.Controls.Add(Me.LblNombreCliente)
        Me.PanelTipos.Controls.Add(Me.LabelCodCliente)
        Me.PanelTipos.Controls.Add(Me.LabelCliente)
        Me.PanelTipos.Controls.Add(Me.BotonCodCliente)
        Me.PanelTipos.Controls.Add(Me.BotonFecha)
        Me.PanelTipos.Controls.Add(Me.EtiquetaFecha)
        Me.PanelTipos.Controls.Add(Me.BotonPedirCentral)
        Me.PanelTipos.Controls.Add(Me.LabelFecha)
        Me.PanelTipos.Location = New System.Drawing.Point(11, 7)
        Me.PanelTipos.Name = "Panel1"
        Me.PanelTipos.Size = New System.Drawing.Size(794, 174)
        Me.PanelTipos.TabIndex = 24
        '
        'BotonTipo9
        '
        Me.BotonTipo9.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo9.CausesValidation = False
        Me.BotonTipo9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo9.Location = New System.Drawing.Point(709, 94)
        Me.BotonTipo9.Name = "BtnTipo9"
        Me.BotonTipo9.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo9.TabIndex = 162
        Me.BotonTipo9.TabStop = False
        Me.BotonTipo9.Text = "9"
        Me.BotonTipo9.UseVisualStyleBackColor = False
        '
        'BotonTipo8
        '
        Me.BotonTipo8.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo8.CausesValidation = False
        Me.BotonTipo8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo8.Location = New System.Drawing.Point(631, 94)
        Me.BotonTipo8.Name = "BtnTipo8"
        Me.BotonTipo8.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo8.TabIndex = 161
        Me.BotonTipo8.TabStop = False
        Me.BotonTipo8.Text = "8"
        Me.BotonTipo8.UseVisualStyleBackColor = False
        '
        'BotonTipo7
        '
        Me.BotonTipo7.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo7.CausesValidation = False
        Me.BotonTipo7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo7.Location = New System.Drawing.Point(552, 94)
        Me.BotonTipo7.Name = "BtnTipo7"
        Me.BotonTipo7.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo7.TabIndex = 160
        Me.BotonTipo7.TabStop = False
        Me.BotonTipo7.Text = "7"
        Me.BotonTipo7.UseVisualStyleBackColor = False
        '
        'BotonTipo6
        '
        Me.BotonTipo6.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo6.CausesValidation = False
        Me.BotonTipo6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo6.Location = New System.Drawing.Point(473, 94)
        Me.BotonTipo6.Name = "BtnTipo6"
        Me.BotonTipo6.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo6.TabIndex = 159
        Me.BotonTipo6.TabStop = False
        Me.BotonTipo6.Text = "6"
        Me.BotonTipo6.UseVisualStyleBackColor = False
        '
        'BotonTipo5
        '
        Me.BotonTipo5.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo5.CausesValidation = False
        Me.BotonTipo5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo5.Location = New System.Drawing.Point(395, 94)
        Me.BotonTipo5.Name = "BtnTipo5"
        Me.BotonTipo5.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo5.TabIndex = 158
        Me.BotonTipo5.TabStop = False
        Me.BotonTipo5.Text = "5"
        Me.BotonTipo5.UseVisualStyleBackColor = False
        '
        'BotonTipo4
        '
        Me.BotonTipo4.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo4.CausesValidation = False
        Me.BotonTipo4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo4.Location = New System.Drawing.Point(316, 94)
        Me.BotonTipo4.Name = "BtnTipo4"
        Me.BotonTipo4.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo4.TabIndex = 157
        Me.BotonTipo4.TabStop = False
        Me.BotonTipo4.Text = "4"
        Me.BotonTipo4.UseVisualStyleBackColor = False
        '
        'BotonTipo3
        '
        Me.BotonTipo3.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo3.CausesValidation = False
        Me.BotonTipo3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo3.Location = New System.Drawing.Point(237, 94)
        Me.BotonTipo3.Name = "BtnTipo3"
        Me.BotonTipo3.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo3.TabIndex = 156
        Me.BotonTipo3.TabStop = False
        Me.BotonTipo3.Text = "3"
        Me.BotonTipo3.UseVisualStyleBackColor = False
        '
        'BotonTipo2
        '
        Me.BotonTipo2.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo2.CausesValidation = False
        Me.BotonTipo2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo2.Location = New System.Drawing.Point(159, 94)
        Me.BotonTipo2.Name = "BtnTipo2"
        Me.BotonTipo2.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo2.TabIndex = 155
        Me.BotonTipo2.TabStop = False
        Me.BotonTipo2.Text = "2"
        Me.BotonTipo2.UseVisualStyleBackColor = False
        '
        'LabelFormaPagoValor
        '
        Me.LabelFormaPagoValor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelFormaPagoValor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFormaPagoValor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormaPagoValor.Location = New System.Drawing.Point(395, 133)
        Me.LabelFormaPagoValor.Name = "LblFP"
        Me.LabelFormaPagoValor.Size = New System.Drawing.Size(45, 23)
        Me.LabelFormaPagoValor.TabIndex = 154
        Me.LabelFormaPagoValor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFormaPago
        '
        Me.LabelFormaPago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFormaPago.Location = New System.Drawing.Point(265, 133)
        Me.LabelFormaPago.Name = "Label7"
        Me.LabelFormaPago.Size = New System.Drawing.Size(124, 23)
        Me.LabelFormaPago.TabIndex = 153
        Me.LabelFormaPago.Text = "Forma de Pago"
        Me.LabelFormaPago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonFormaPago
        '
        Me.BotonFormaPago.BackColor = System.Drawing.Color.Transparent
        Me.BotonFormaPago.CausesValidation = False
        Me.BotonFormaPago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFormaPago.Location = New System.Drawing.Point(446, 133)
        Me.BotonFormaPago.Name = "BtnFP"
        Me.BotonFormaPago.Size = New System.Drawing.Size(45, 23)
        Me.BotonFormaPago.TabIndex = 152
        Me.BotonFormaPago.TabStop = False
        Me.BotonFormaPago.Text = ". . ."
        Me.BotonFormaPago.UseVisualStyleBackColor = False
        '
        'EtiquetaEntregaCuenta
        '
        Me.EtiquetaEntregaCuenta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtiquetaEntregaCuenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaEntregaCuenta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaEntregaCuenta.Location = New System.Drawing.Point(129, 133)
        Me.EtiquetaEntregaCuenta.Name = "LblEntregaCta"
        Me.EtiquetaEntregaCuenta.Size = New System.Drawing.Size(79, 23)
        Me.EtiquetaEntregaCuenta.TabIndex = 148
        Me.EtiquetaEntregaCuenta.Text = "25,12 €"
        Me.EtiquetaEntregaCuenta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiquetaEntregaCuenta.Value = New Decimal(New Integer() {251230, 0, 0, 262144})
        Me.EtiquetaEntregaCuenta.VerCeros = False
        Me.EtiquetaEntregaCuenta.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EtiquetaEntregaCuenta.VerFechaLimite = New Date(CType(0, Long))
        Me.EtiquetaEntregaCuenta.VerMoneda = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 23)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "Importe a Cuenta"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDescFormaPago
        '
        Me.LabelDescFormaPago.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelDescFormaPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDescFormaPago.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescFormaPago.Location = New System.Drawing.Point(497, 133)
        Me.LabelDescFormaPago.Name = "LblDescFP"
        Me.LabelDescFormaPago.Size = New System.Drawing.Size(277, 23)
        Me.LabelDescFormaPago.TabIndex = 151
        Me.LabelDescFormaPago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonEntregaCuenta
        '
        Me.BotonEntregaCuenta.BackColor = System.Drawing.Color.Transparent
        Me.BotonEntregaCuenta.CausesValidation = False
        Me.BotonEntregaCuenta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonEntregaCuenta.Location = New System.Drawing.Point(214, 133)
        Me.BotonEntregaCuenta.Name = "BtnEntregaCta"
        Me.BotonEntregaCuenta.Size = New System.Drawing.Size(45, 23)
        Me.BotonEntregaCuenta.TabIndex = 150
        Me.BotonEntregaCuenta.TabStop = False
        Me.BotonEntregaCuenta.Text = ". . ."
        Me.BotonEntregaCuenta.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 23)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "Tipo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonTipo1
        '
        Me.BotonTipo1.BackColor = System.Drawing.Color.Transparent
        Me.BotonTipo1.CausesValidation = False
        Me.BotonTipo1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonTipo1.Location = New System.Drawing.Point(80, 94)
        Me.BotonTipo1.Name = "BtnTipo1"
        Me.BotonTipo1.Size = New System.Drawing.Size(65, 23)
        Me.BotonTipo1.TabIndex = 138
        Me.BotonTipo1.TabStop = False
        Me.BotonTipo1.Text = "1"
        Me.BotonTipo1.UseVisualStyleBackColor = False
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(329, 54)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(45, 23)
        Me.BtnNombreCliente.TabIndex = 137
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'LblNombreCliente
        '
        Me.LblNombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreCliente.Location = New System.Drawing.Point(80, 54)
        Me.LblNombreCliente.Name = "LblNombreCliente"
        Me.LblNombreCliente.Size = New System.Drawing.Size(243, 23)
        Me.LblNombreCliente.TabIndex = 136
        Me.LblNombreCliente.Text = "Sra. Ejemplo (clienta de muestra)"
        Me.LblNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCodCliente
        '
        Me.LabelCodCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelCodCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCodCliente.Location = New System.Drawing.Point(395, 54)
        Me.LabelCodCliente.Name = "LblCodCliente"
        Me.LabelCodCliente.Size = New System.Drawing.Size(79, 23)
        Me.LabelCodCliente.TabIndex = 135
        Me.LabelCodCliente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelCliente
        '
        Me.LabelCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCliente.Location = New System.Drawing.Point(14, 54)
        Me.LabelCliente.Name = "Label5"
        Me.LabelCliente.Size = New System.Drawing.Size(58, 23)
        Me.LabelCliente.TabIndex = 134
        Me.LabelCliente.Text = "Cliente"
        Me.LabelCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonCodCliente
        '
        Me.BotonCodCliente.BackColor = System.Drawing.Color.Transparent
        Me.BotonCodCliente.CausesValidation = False
        Me.BotonCodCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCodCliente.Location = New System.Drawing.Point(480, 54)
        Me.BotonCodCliente.Name = "BtnCodCliente"
        Me.BotonCodCliente.Size = New System.Drawing.Size(45, 23)
        Me.BotonCodCliente.TabIndex = 133
        Me.BotonCodCliente.TabStop = False
        Me.BotonCodCliente.Text = ". . ."
        Me.BotonCodCliente.UseVisualStyleBackColor = False
        '
        'BotonFecha
        '
        Me.BotonFecha.BackColor = System.Drawing.Color.Transparent
        Me.BotonFecha.CausesValidation = False
        Me.BotonFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFecha.Location = New System.Drawing.Point(165, 16)
        Me.BotonFecha.Name = "BtnFecha"
        Me.BotonFecha.Size = New System.Drawing.Size(45, 23)
        Me.BotonFecha.TabIndex = 128
        Me.BotonFecha.TabStop = False
        Me.BotonFecha.Text = ". . ."
        Me.BotonFecha.UseVisualStyleBackColor = False
        '
        'EtiquetaFecha
        '
        Me.EtiquetaFecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtiquetaFecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaFecha.Location = New System.Drawing.Point(80, 16)
        Me.EtiquetaFecha.Name = "LblFecha"
        Me.EtiquetaFecha.Size = New System.Drawing.Size(79, 23)
        Me.EtiquetaFecha.TabIndex = 127
        Me.EtiquetaFecha.Text = "27/10/2009"
        Me.EtiquetaFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiquetaFecha.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.EtiquetaFecha.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.EtiquetaFecha.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'BotonPedirCentral
        '
        Me.BotonPedirCentral.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonPedirCentral.Appearance = Appearance10
        Me.BotonPedirCentral.BackColor = System.Drawing.Color.Transparent
        Me.BotonPedirCentral.ConHover = True
        Me.BotonPedirCentral.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPedirCentral.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.BotonPedirCentral.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPedirCentral.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BotonPedirCentral.Image = Nothing
        Me.BotonPedirCentral.Location = New System.Drawing.Point(576, 16)
        Me.BotonPedirCentral.Name = "BtnPedirACentral"
        Me.BotonPedirCentral.PressedAppearance = Appearance10
        Me.BotonPedirCentral.Size = New System.Drawing.Size(198, 26)
        Me.BotonPedirCentral.TabIndex = 85
        Me.BotonPedirCentral.Text = "Pedir a la Central"
        Me.BotonPedirCentral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPedirCentral.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.TextoSolo
        '
        'LabelFecha
        '
        Me.LabelFecha.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFecha.Location = New System.Drawing.Point(14, 16)
        Me.LabelFecha.Name = "Label14"
        Me.LabelFecha.Size = New System.Drawing.Size(58, 23)
        Me.LabelFecha.TabIndex = 82
        Me.LabelFecha.Text = "Fecha"
        Me.LabelFecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BotonAceptar
        '
        Me.BotonAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonAceptar.Appearance = Appearance12
        Me.BotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BotonAceptar.ConHover = True
        Me.BotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BotonAceptar.Image = Nothing
        Me.BotonAceptar.Location = New System.Drawing.Point(628, 14)
        Me.BotonAceptar.Name = "BtnAceptar"
        Me.BotonAceptar.PressedAppearance = Appearance12
        Me.BotonAceptar.Size = New System.Drawing.Size(156, 39)
        Me.BotonAceptar.TabIndex = 70
        Me.BotonAceptar.Text = "Aceptar"
        Me.BotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'BotonComprobante
        '
        Me.BotonComprobante.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonComprobante.Appearance = Appearance1
        Me.BotonComprobante.BackColor = System.Drawing.Color.Transparent
        Me.BotonComprobante.ConHover = True
        Me.BotonComprobante.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonComprobante.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonComprobante.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.BotonComprobante.Image = Nothing
        Me.BotonComprobante.Location = New System.Drawing.Point(318, 14)
        Me.BotonComprobante.Name = "BtnComprobante"
        Me.BotonComprobante.PressedAppearance = Appearance1
        Me.BotonComprobante.Size = New System.Drawing.Size(156, 39)
        Me.BotonComprobante.TabIndex = 69
        Me.BotonComprobante.Text = "Imprimir Comprobante"
        Me.BotonComprobante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonComprobante.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.TextoSolo
        '
        'BotonCancelar
        '
        Me.BotonCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BotonCancelar.Appearance = Appearance2
        Me.BotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BotonCancelar.ConHover = True
        Me.BotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BotonCancelar.Image = Nothing
        Me.BotonCancelar.Location = New System.Drawing.Point(31, 14)
        Me.BotonCancelar.Name = "BtnCancelar"
        Me.BotonCancelar.PressedAppearance = Appearance2
        Me.BotonCancelar.Size = New System.Drawing.Size(156, 39)
        Me.BotonCancelar.TabIndex = 68
        Me.BotonCancelar.Text = "Cancelar"
        Me.BotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PanelGrid
        '
        Me.PanelGrid.BackColor = System.Drawing.Color.White
        Me.PanelGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrid.Controls.Add(Me.Grid)
        Me.PanelGrid.Controls.Add(Me.BotonFin)
        Me.PanelGrid.Controls.Add(Me.BotonInicio)
        Me.PanelGrid.Controls.Add(Me.BotonBajar)
        Me.PanelGrid.Controls.Add(Me.BotonSubir)
        Me.PanelGrid.Controls.Add(Me.EtiquetaPendiente)
        Me.PanelGrid.Controls.Add(Me.Label4)
        Me.PanelGrid.Controls.Add(Me.EtiquetaACuenta)
        Me.PanelGrid.Controls.Add(Me.Label2)
        Me.PanelGrid.Controls.Add(Me.EtiquetaImporte)
        Me.PanelGrid.Controls.Add(Me.Label3)
        Me.PanelGrid.Location = New System.Drawing.Point(11, 190)
        Me.PanelGrid.Name = "Panel3"
        Me.PanelGrid.Size = New System.Drawing.Size(795, 366)
        Me.PanelGrid.TabIndex = 69
        '
        'Grid
        '
        Me.Grid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LineasBindingSource
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance19
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.Caption = "Uds"
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.Caption = "Comentario 1"
        UltraGridColumn11.Header.VisiblePosition = 8
        UltraGridColumn12.Header.VisiblePosition = 9
        UltraGridColumn12.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Hidden = True
        UltraGridColumn13.Header.Caption = "Comentario 2"
        UltraGridColumn13.Header.VisiblePosition = 11
        UltraGridColumn14.Header.VisiblePosition = 12
        UltraGridColumn14.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 13
        UltraGridColumn8.Hidden = True
        UltraGridColumn15.Header.Caption = "Comentario 3"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn9, UltraGridColumn13, UltraGridColumn14, UltraGridColumn8, UltraGridColumn15, UltraGridColumn16})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance3.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance3
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.Grid.DisplayLayout.InterBandSpacing = 0
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.FontData.Name = "Arial"
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.FontData.Name = "Arial"
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance6
        Me.Grid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(17, 15)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(702, 299)
        Me.Grid.TabIndex = 91
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "LibretaEncargos_Lineas"
        Me.LineasBindingSource.DataSource = Me.DatosLibretaEncargos
        '
        'DatosLibretaEncargos
        '
        Me.DatosLibretaEncargos.DataSetName = "DsLibretaEncargos"
        Me.DatosLibretaEncargos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BotonFin
        '
        Me.BotonFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonFin.Appearance = Appearance7
        Me.BotonFin.BackColor = System.Drawing.Color.Transparent
        Me.BotonFin.ConHover = True
        Me.BotonFin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonFin.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.BotonFin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonFin.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.BotonFin.Image = Nothing
        Me.BotonFin.Location = New System.Drawing.Point(734, 269)
        Me.BotonFin.Name = "BtnFin"
        Me.BotonFin.PressedAppearance = Appearance7
        Me.BotonFin.Size = New System.Drawing.Size(45, 45)
        Me.BotonFin.TabIndex = 91
        Me.BotonFin.Text = Nothing
        Me.BotonFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonFin.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BotonInicio
        '
        Me.BotonInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonInicio.Appearance = Appearance8
        Me.BotonInicio.BackColor = System.Drawing.Color.Transparent
        Me.BotonInicio.ConHover = True
        Me.BotonInicio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonInicio.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.BotonInicio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonInicio.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.BotonInicio.Image = Nothing
        Me.BotonInicio.Location = New System.Drawing.Point(734, 15)
        Me.BotonInicio.Name = "BtnInicio"
        Me.BotonInicio.PressedAppearance = Appearance8
        Me.BotonInicio.Size = New System.Drawing.Size(45, 45)
        Me.BotonInicio.TabIndex = 88
        Me.BotonInicio.Text = Nothing
        Me.BotonInicio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonInicio.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BotonBajar
        '
        Me.BotonBajar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonBajar.Appearance = Appearance9
        Me.BotonBajar.BackColor = System.Drawing.Color.Transparent
        Me.BotonBajar.ConHover = True
        Me.BotonBajar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonBajar.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.BotonBajar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajar.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.BotonBajar.Image = Nothing
        Me.BotonBajar.Location = New System.Drawing.Point(734, 215)
        Me.BotonBajar.Name = "BtnDown"
        Me.BotonBajar.PressedAppearance = Appearance9
        Me.BotonBajar.Size = New System.Drawing.Size(45, 45)
        Me.BotonBajar.TabIndex = 90
        Me.BotonBajar.Text = Nothing
        Me.BotonBajar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonBajar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'BotonSubir
        '
        Me.BotonSubir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonSubir.Appearance = Appearance11
        Me.BotonSubir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSubir.ConHover = True
        Me.BotonSubir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSubir.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.BotonSubir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSubir.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.BotonSubir.Image = Nothing
        Me.BotonSubir.Location = New System.Drawing.Point(734, 69)
        Me.BotonSubir.Name = "BtnUp"
        Me.BotonSubir.PressedAppearance = Appearance11
        Me.BotonSubir.Size = New System.Drawing.Size(45, 45)
        Me.BotonSubir.TabIndex = 89
        Me.BotonSubir.Text = Nothing
        Me.BotonSubir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSubir.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'EtiquetaPendiente
        '
        Me.EtiquetaPendiente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EtiquetaPendiente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtiquetaPendiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaPendiente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaPendiente.Location = New System.Drawing.Point(638, 327)
        Me.EtiquetaPendiente.Name = "LabelPendiente"
        Me.EtiquetaPendiente.Size = New System.Drawing.Size(81, 23)
        Me.EtiquetaPendiente.TabIndex = 87
        Me.EtiquetaPendiente.Text = "8888,88 €"
        Me.EtiquetaPendiente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiquetaPendiente.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.EtiquetaPendiente.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EtiquetaPendiente.VerFechaLimite = New Date(CType(0, Long))
        Me.EtiquetaPendiente.VerMoneda = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(536, 327)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "PENDIENTE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiquetaACuenta
        '
        Me.EtiquetaACuenta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EtiquetaACuenta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtiquetaACuenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaACuenta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaACuenta.Location = New System.Drawing.Point(385, 327)
        Me.EtiquetaACuenta.Name = "LabelACuenta"
        Me.EtiquetaACuenta.Size = New System.Drawing.Size(81, 23)
        Me.EtiquetaACuenta.TabIndex = 85
        Me.EtiquetaACuenta.Text = "8888,88 €"
        Me.EtiquetaACuenta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiquetaACuenta.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.EtiquetaACuenta.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EtiquetaACuenta.VerFechaLimite = New Date(CType(0, Long))
        Me.EtiquetaACuenta.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(283, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "A CUENTA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiquetaImporte
        '
        Me.EtiquetaImporte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EtiquetaImporte.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EtiquetaImporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiquetaImporte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaImporte.Location = New System.Drawing.Point(119, 327)
        Me.EtiquetaImporte.Name = "LabelImporte"
        Me.EtiquetaImporte.Size = New System.Drawing.Size(81, 23)
        Me.EtiquetaImporte.TabIndex = 83
        Me.EtiquetaImporte.Text = "8888,88 €"
        Me.EtiquetaImporte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EtiquetaImporte.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.EtiquetaImporte.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.EtiquetaImporte.VerFechaLimite = New Date(CType(0, Long))
        Me.EtiquetaImporte.VerMoneda = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 327)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 23)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "IMPORTE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EncargosApuntarForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 632)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvLibretaEncargosApuntar"
        Me.ShowInTaskbar = False
        Me.Text = "ENCARGOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelTipos.ResumeLayout(False)
        Me.PanelGrid.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatosLibretaEncargos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTipos As System.Windows.Forms.Panel
    Friend WithEvents LabelFecha As System.Windows.Forms.Label
    Friend WithEvents BotonPedirCentral As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonFecha As CapaUtil.TellaNoBotonClick
    Friend WithEvents EtiquetaFecha As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BotonTipo1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents LabelCodCliente As System.Windows.Forms.Label
    Friend WithEvents LabelCliente As System.Windows.Forms.Label
    Friend WithEvents BotonCodCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents LabelFormaPagoValor As System.Windows.Forms.Label
    Friend WithEvents LabelFormaPago As System.Windows.Forms.Label
    Friend WithEvents BotonFormaPago As CapaUtil.TellaNoBotonClick
    Friend WithEvents EtiquetaEntregaCuenta As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelDescFormaPago As System.Windows.Forms.Label
    Friend WithEvents BotonEntregaCuenta As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonAceptar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonComprobante As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PanelGrid As System.Windows.Forms.Panel
    Friend WithEvents BotonFin As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonInicio As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonBajar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents BotonSubir As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EtiquetaPendiente As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EtiquetaACuenta As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EtiquetaImporte As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents LineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatosLibretaEncargos As CapaDatos.DsLibretaEncargos
    Friend WithEvents BotonTipo9 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo8 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo7 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo6 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo5 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo4 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents BotonTipo2 As CapaUtil.TellaNoBotonClick
End Class
