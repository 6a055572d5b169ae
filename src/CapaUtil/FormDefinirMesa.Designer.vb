<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDefinirMesa
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ZOrientacionLabel = New System.Windows.Forms.Label()
        Me.ZTamanyoLabel = New System.Windows.Forms.Label()
        Me.ZComensalesLabel = New System.Windows.Forms.Label()
        Me.ZFormaLabel = New System.Windows.Forms.Label()
        Me.ZMostrarPlatosCheckBox = New System.Windows.Forms.CheckBox()
        Me.ZPuntasCheckBox = New System.Windows.Forms.CheckBox()
        Me.UltraOptionSetOrientacion = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraOptionSetTamanyo = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraOptionSetForma = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Taula2 = New CapaUtil.Taula()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.UltraMaskedEditComensales = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ZBotonNumComensales = New CapaUtil.TellaNoBotonClick()
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonInsertar = New CapaUtil.TellaNoBotonSinFoco()
        Me.UltraMaskedEditNumMesas = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelMesasAInsertar = New System.Windows.Forms.Label()
        Me.ZBotonNumMesas = New CapaUtil.TellaNoBotonClick()
        Me.ZCalculadoracomensales = New CapaUtil.zCalculadora()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.UltraOptionSetOrientacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSetTamanyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSetForma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Controls.Add(Me.ZBotonInsertar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 542)
        Me.PanelPie.Size = New System.Drawing.Size(619, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(619, 611)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ZOrientacionLabel
        '
        Me.ZOrientacionLabel.AutoSize = True
        Me.ZOrientacionLabel.Location = New System.Drawing.Point(10, 159)
        Me.ZOrientacionLabel.Name = "ZOrientacionLabel"
        Me.ZOrientacionLabel.Size = New System.Drawing.Size(73, 15)
        Me.ZOrientacionLabel.TabIndex = 5
        Me.ZOrientacionLabel.Text = "Orientación"
        '
        'ZTamanyoLabel
        '
        Me.ZTamanyoLabel.AutoSize = True
        Me.ZTamanyoLabel.Location = New System.Drawing.Point(10, 83)
        Me.ZTamanyoLabel.Name = "ZTamanyoLabel"
        Me.ZTamanyoLabel.Size = New System.Drawing.Size(52, 15)
        Me.ZTamanyoLabel.TabIndex = 7
        Me.ZTamanyoLabel.Text = "Tamaño"
        '
        'ZComensalesLabel
        '
        Me.ZComensalesLabel.AutoSize = True
        Me.ZComensalesLabel.Location = New System.Drawing.Point(179, 30)
        Me.ZComensalesLabel.Name = "ZComensalesLabel"
        Me.ZComensalesLabel.Size = New System.Drawing.Size(78, 15)
        Me.ZComensalesLabel.TabIndex = 1
        Me.ZComensalesLabel.Text = "Comensales"
        '
        'ZFormaLabel
        '
        Me.ZFormaLabel.AutoSize = True
        Me.ZFormaLabel.Location = New System.Drawing.Point(10, 122)
        Me.ZFormaLabel.Name = "ZFormaLabel"
        Me.ZFormaLabel.Size = New System.Drawing.Size(43, 15)
        Me.ZFormaLabel.TabIndex = 11
        Me.ZFormaLabel.Text = "Forma"
        '
        'ZMostrarPlatosCheckBox
        '
        Me.ZMostrarPlatosCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ZMostrarPlatosCheckBox.Location = New System.Drawing.Point(443, 120)
        Me.ZMostrarPlatosCheckBox.Name = "ZMostrarPlatosCheckBox"
        Me.ZMostrarPlatosCheckBox.Size = New System.Drawing.Size(139, 19)
        Me.ZMostrarPlatosCheckBox.TabIndex = 4
        Me.ZMostrarPlatosCheckBox.Text = "Mostrar Platos"
        '
        'ZPuntasCheckBox
        '
        Me.ZPuntasCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ZPuntasCheckBox.Location = New System.Drawing.Point(443, 81)
        Me.ZPuntasCheckBox.Name = "ZPuntasCheckBox"
        Me.ZPuntasCheckBox.Size = New System.Drawing.Size(139, 18)
        Me.ZPuntasCheckBox.TabIndex = 10
        Me.ZPuntasCheckBox.Text = "Puntas"
        '
        'UltraOptionSetOrientacion
        '
        Me.UltraOptionSetOrientacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetOrientacion.ItemAppearance = Appearance1
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Horizontal"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Vertical"
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem1)
        Me.UltraOptionSetOrientacion.Items.Add(ValueListItem2)
        Me.UltraOptionSetOrientacion.ItemSpacingHorizontal = 5
        Me.UltraOptionSetOrientacion.Location = New System.Drawing.Point(137, 159)
        Me.UltraOptionSetOrientacion.Name = "UltraOptionSetOrientacion"
        Me.UltraOptionSetOrientacion.Size = New System.Drawing.Size(255, 15)
        Me.UltraOptionSetOrientacion.TabIndex = 15
        '
        'UltraOptionSetTamanyo
        '
        Me.UltraOptionSetTamanyo.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetTamanyo.ItemAppearance = Appearance2
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Grande"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "Mediana"
        ValueListItem5.DataValue = CType(2, Short)
        ValueListItem5.DisplayText = "Pequeña"
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem3)
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem4)
        Me.UltraOptionSetTamanyo.Items.Add(ValueListItem5)
        Me.UltraOptionSetTamanyo.ItemSpacingHorizontal = 5
        Me.UltraOptionSetTamanyo.Location = New System.Drawing.Point(137, 81)
        Me.UltraOptionSetTamanyo.Name = "UltraOptionSetTamanyo"
        Me.UltraOptionSetTamanyo.Size = New System.Drawing.Size(252, 18)
        Me.UltraOptionSetTamanyo.TabIndex = 16
        '
        'UltraOptionSetForma
        '
        Me.UltraOptionSetForma.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraOptionSetForma.ItemAppearance = Appearance3
        ValueListItem6.DataValue = CType(0, Short)
        ValueListItem6.DisplayText = "Redonda"
        ValueListItem7.DataValue = CType(1, Short)
        ValueListItem7.DisplayText = "Rectangular"
        Me.UltraOptionSetForma.Items.Add(ValueListItem6)
        Me.UltraOptionSetForma.Items.Add(ValueListItem7)
        Me.UltraOptionSetForma.ItemSpacingHorizontal = 5
        Me.UltraOptionSetForma.Location = New System.Drawing.Point(137, 121)
        Me.UltraOptionSetForma.Name = "UltraOptionSetForma"
        Me.UltraOptionSetForma.Size = New System.Drawing.Size(252, 17)
        Me.UltraOptionSetForma.TabIndex = 17
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.FlowLayoutPanel1.Controls.Add(Me.Taula2)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 22)
        Me.FlowLayoutPanel1.MaximumSize = New System.Drawing.Size(292, 288)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(58, 58)
        Me.FlowLayoutPanel1.TabIndex = 18
        '
        'Taula2
        '
        Me.Taula2.BackColor = System.Drawing.Color.Transparent
        Me.Taula2.Location = New System.Drawing.Point(3, 3)
        Me.Taula2.MinimumSize = New System.Drawing.Size(5, 5)
        Me.Taula2.ModoEdicion = False
        Me.Taula2.Name = "Taula2"
        Me.Taula2.Size = New System.Drawing.Size(44, 44)
        Me.Taula2.TabIndex = 15
        Me.Taula2.Text = "TaulaDefinida"
        Me.Taula2.zBorde = System.Drawing.Drawing2D.DashStyle.Custom
        Me.Taula2.zColorBorde = System.Drawing.Color.Black
        Me.Taula2.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.Taula2.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.Taula2.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Taula2.zComensales = 4
        Me.Taula2.zComensalesSentados = 0
        Me.Taula2.zComprobante = False
        Me.Taula2.zFacturada = False
        Me.Taula2.zForma = CapaUtil.Taula.enumForma.Redonda
        Me.Taula2.zMostrarComensalesSentados = False
        Me.Taula2.zMostrarNumero = False
        Me.Taula2.zMostrarPlatos = True
        Me.Taula2.zNumero = 0
        Me.Taula2.zNumeroMesaPrincipal = 0
        Me.Taula2.zNumeroSalon = 0
        Me.Taula2.zOcupada = False
        Me.Taula2.zOrientacion = CapaUtil.Taula.enumOrientacion.Horizontal
        Me.Taula2.zPuntas = False
        Me.Taula2.zReservada = False
        Me.Taula2.zSeleccion = False
        Me.Taula2.zTamanyo = CapaUtil.Taula.enumTamanyoMesa.Tamanyo1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(256, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 309)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PREVISUALIZACIÓN"
        '
        'UltraMaskedEditComensales
        '
        Me.UltraMaskedEditComensales.AutoSize = False
        Me.UltraMaskedEditComensales.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
        Me.UltraMaskedEditComensales.InputMask = "nn"
        Me.UltraMaskedEditComensales.Location = New System.Drawing.Point(289, 25)
        Me.UltraMaskedEditComensales.MaxValue = CType(99, Short)
        Me.UltraMaskedEditComensales.MinValue = CType(2, Short)
        Me.UltraMaskedEditComensales.Name = "UltraMaskedEditComensales"
        Me.UltraMaskedEditComensales.Nullable = False
        Me.UltraMaskedEditComensales.Size = New System.Drawing.Size(41, 27)
        Me.UltraMaskedEditComensales.TabIndex = 20
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider.ContainerControl = Me
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ZComensalesLabel)
        Me.GroupBox2.Controls.Add(Me.ZMostrarPlatosCheckBox)
        Me.GroupBox2.Controls.Add(Me.ZOrientacionLabel)
        Me.GroupBox2.Controls.Add(Me.ZBotonNumComensales)
        Me.GroupBox2.Controls.Add(Me.ZTamanyoLabel)
        Me.GroupBox2.Controls.Add(Me.ZPuntasCheckBox)
        Me.GroupBox2.Controls.Add(Me.ZFormaLabel)
        Me.GroupBox2.Controls.Add(Me.UltraMaskedEditComensales)
        Me.GroupBox2.Controls.Add(Me.UltraOptionSetOrientacion)
        Me.GroupBox2.Controls.Add(Me.UltraOptionSetTamanyo)
        Me.GroupBox2.Controls.Add(Me.UltraOptionSetForma)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 319)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(593, 204)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        '
        'ZBotonNumComensales
        '
        Me.ZBotonNumComensales.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonNumComensales.CausesValidation = False
        Me.ZBotonNumComensales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonNumComensales.Location = New System.Drawing.Point(362, 25)
        Me.ZBotonNumComensales.Name = "ZBotonNumComensales"
        Me.ZBotonNumComensales.Size = New System.Drawing.Size(52, 27)
        Me.ZBotonNumComensales.TabIndex = 25
        Me.ZBotonNumComensales.TabStop = False
        Me.ZBotonNumComensales.Text = ". . ."
        Me.ZBotonNumComensales.UseVisualStyleBackColor = False
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZBotonCancelar.Appearance = Appearance4
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(22, 15)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance4
        Me.ZBotonCancelar.Size = New System.Drawing.Size(140, 36)
        Me.ZBotonCancelar.TabIndex = 23
        Me.ZBotonCancelar.Text = "Cancelar"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ZBotonInsertar
        '
        Me.ZBotonInsertar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZBotonInsertar.Appearance = Appearance5
        Me.ZBotonInsertar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonInsertar.ConHover = True
        Me.ZBotonInsertar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonInsertar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonInsertar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ZBotonInsertar.Image = Nothing
        Me.ZBotonInsertar.Location = New System.Drawing.Point(453, 15)
        Me.ZBotonInsertar.Name = "ZBotonInsertar"
        Me.ZBotonInsertar.PressedAppearance = Appearance5
        Me.ZBotonInsertar.Size = New System.Drawing.Size(141, 36)
        Me.ZBotonInsertar.TabIndex = 22
        Me.ZBotonInsertar.Text = "Insertar"
        Me.ZBotonInsertar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonInsertar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'UltraMaskedEditNumMesas
        '
        Me.UltraMaskedEditNumMesas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UltraMaskedEditNumMesas.AutoSize = False
        Me.UltraMaskedEditNumMesas.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Integer
        Me.UltraMaskedEditNumMesas.InputMask = "nn"
        Me.UltraMaskedEditNumMesas.Location = New System.Drawing.Point(149, 29)
        Me.UltraMaskedEditNumMesas.Margin = New System.Windows.Forms.Padding(5)
        Me.UltraMaskedEditNumMesas.MaxValue = CType(99, Short)
        Me.UltraMaskedEditNumMesas.MinValue = CType(1, Short)
        Me.UltraMaskedEditNumMesas.Name = "UltraMaskedEditNumMesas"
        Me.UltraMaskedEditNumMesas.Nullable = False
        Me.UltraMaskedEditNumMesas.Size = New System.Drawing.Size(24, 27)
        Me.UltraMaskedEditNumMesas.TabIndex = 29
        Me.UltraMaskedEditNumMesas.Text = "1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelMesasAInsertar)
        Me.GroupBox3.Controls.Add(Me.UltraMaskedEditNumMesas)
        Me.GroupBox3.Controls.Add(Me.ZBotonNumMesas)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 244)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 73)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        '
        'LabelMesasAInsertar
        '
        Me.LabelMesasAInsertar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMesasAInsertar.AutoSize = True
        Me.LabelMesasAInsertar.Location = New System.Drawing.Point(6, 35)
        Me.LabelMesasAInsertar.Name = "LabelMesasAInsertar"
        Me.LabelMesasAInsertar.Size = New System.Drawing.Size(103, 15)
        Me.LabelMesasAInsertar.TabIndex = 31
        Me.LabelMesasAInsertar.Text = "Mesas a Insertar"
        '
        'ZBotonNumMesas
        '
        Me.ZBotonNumMesas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZBotonNumMesas.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonNumMesas.CausesValidation = False
        Me.ZBotonNumMesas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonNumMesas.Location = New System.Drawing.Point(183, 29)
        Me.ZBotonNumMesas.Margin = New System.Windows.Forms.Padding(5)
        Me.ZBotonNumMesas.Name = "ZBotonNumMesas"
        Me.ZBotonNumMesas.Size = New System.Drawing.Size(52, 27)
        Me.ZBotonNumMesas.TabIndex = 30
        Me.ZBotonNumMesas.TabStop = False
        Me.ZBotonNumMesas.Text = ". . ."
        Me.ZBotonNumMesas.UseVisualStyleBackColor = False
        '
        'ZCalculadoracomensales
        '
        Me.ZCalculadoracomensales.AnguloGradienteTeclas = 40.0!
        Me.ZCalculadoracomensales.BackColor = System.Drawing.Color.Black
        Me.ZCalculadoracomensales.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.ZCalculadoracomensales.BackColorPantalla = System.Drawing.Color.Black
        Me.ZCalculadoracomensales.BordeExternoTeclas = 3
        Me.ZCalculadoracomensales.BordeInternoTeclas = 2
        Me.ZCalculadoracomensales.BorderColor = System.Drawing.Color.Black
        Me.ZCalculadoracomensales.BorderRadius = 0
        Me.ZCalculadoracomensales.BorderSize = 1
        Me.ZCalculadoracomensales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZCalculadoracomensales.CerosALaIzquierda = False
        Me.ZCalculadoracomensales.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.ZCalculadoracomensales.ColorTexto = System.Drawing.Color.Empty
        Me.ZCalculadoracomensales.EnabledTeclas = True
        Me.ZCalculadoracomensales.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.ZCalculadoracomensales.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales
        Me.ZCalculadoracomensales.ForeColorPantalla = System.Drawing.Color.White
        Me.ZCalculadoracomensales.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.ZCalculadoracomensales.LabCal = ""
        Me.ZCalculadoracomensales.Location = New System.Drawing.Point(7, 8)
        Me.ZCalculadoracomensales.MargenDer = 3
        Me.ZCalculadoracomensales.MargenInf = 4
        Me.ZCalculadoracomensales.MargenIzq = 3
        Me.ZCalculadoracomensales.MargenSup = 3
        Me.ZCalculadoracomensales.Margin = New System.Windows.Forms.Padding(108, 55, 108, 55)
        Me.ZCalculadoracomensales.Name = "ZCalculadoracomensales"
        Me.ZCalculadoracomensales.PantallaHeight = 25
        Me.ZCalculadoracomensales.PantallaVisible = True
        Me.ZCalculadoracomensales.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ZCalculadoracomensales.RadioTeclas = 4
        Me.ZCalculadoracomensales.SeparacionVerBtn = 0
        Me.ZCalculadoracomensales.SeparacionVerPant = 5
        Me.ZCalculadoracomensales.SeperacionHorBtn = 0
        Me.ZCalculadoracomensales.Size = New System.Drawing.Size(243, 233)
        Me.ZCalculadoracomensales.TabIndex = 0
        Me.ZCalculadoracomensales.TabStop = False
        Me.ZCalculadoracomensales.TamanyoSombraTeclas = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ZCalculadoracomensales)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(607, 530)
        Me.Panel1.TabIndex = 67
        '
        'FormDefinirMesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 611)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(620, 650)
        Me.Name = "FormDefinirMesa"
        Me.ShowInTaskbar = False
        Me.Text = "DEFINICIÓN DE MESA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.UltraOptionSetOrientacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSetTamanyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSetForma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ZMostrarPlatosCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZPuntasCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Taula2 As Taula
    Friend WithEvents UltraOptionSetOrientacion As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSetTamanyo As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSetForma As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraMaskedEditComensales As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ZCalculadoracomensales As CapaUtil.zCalculadora
    Friend WithEvents ZBotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonInsertar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraMaskedEditNumMesas As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents ZComensalesLabel As System.Windows.Forms.Label
    Friend WithEvents ZFormaLabel As System.Windows.Forms.Label
    Friend WithEvents ZOrientacionLabel As System.Windows.Forms.Label
    Friend WithEvents ZTamanyoLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMesasAInsertar As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ZBotonNumComensales As CapaUtil.TellaNoBotonClick
    Friend WithEvents ZBotonNumMesas As CapaUtil.TellaNoBotonClick
End Class
