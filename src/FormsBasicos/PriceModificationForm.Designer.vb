<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PriceModificationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PriceCheckGroup = New System.Windows.Forms.GroupBox
        Me.NewTariffCheck = New CapaUtil.TellaNoEditorCheck
        Me.PriceWithVatCheck = New CapaUtil.TellaNoEditorCheck
        Me.PriceWithoutVatCheck = New CapaUtil.TellaNoEditorCheck
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TariffEditor = New CapaUtil.TellaNoEditorNumerico
        Me.txt_descripcion = New CapaUtil.TellaNoEditorTexto
        Me.TariffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TariffDataSet = New CapaDatos_Gestion.DsTarifas
        Me.gp_opciones = New System.Windows.Forms.GroupBox
        Me.VariationGroup = New System.Windows.Forms.GroupBox
        Me.VariationLabel = New System.Windows.Forms.Label
        Me.QuantityEditor = New CapaUtil.TellaNoEditorNumerico
        Me.RoundingEditor = New CapaUtil.TellaNoEditorNumerico
        Me.RoundingCheck = New CapaUtil.TellaNoEditorCheck
        Me.PercentOrAmountOption = New CapaUtil.TellaNoEditorOption
        Me.IncDecOption = New CapaUtil.TellaNoEditorOption
        Me.CopyModeOption = New CapaUtil.TellaNoEditorOption
        Me.PriceTypeGroup = New System.Windows.Forms.GroupBox
        Me.PriceTypeOption = New CapaUtil.TellaNoEditorOption
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PriceCheckGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TariffEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_opciones.SuspendLayout()
        Me.VariationGroup.SuspendLayout()
        CType(Me.QuantityEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundingEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercentOrAmountOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncDecOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyModeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PriceTypeGroup.SuspendLayout()
        CType(Me.PriceTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 327)
        Me.PanelPie.Size = New System.Drawing.Size(692, 64)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(692, 391)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(529, 10)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(125, 42)
        Me.AcceptButton.TabIndex = 71
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(356, 10)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(125, 42)
        Me.CancelButton.TabIndex = 70
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'PriceCheckGroup
        '
        Me.PriceCheckGroup.BackColor = System.Drawing.Color.White
        Me.PriceCheckGroup.Controls.Add(Me.NewTariffCheck)
        Me.PriceCheckGroup.Controls.Add(Me.PriceWithVatCheck)
        Me.PriceCheckGroup.Controls.Add(Me.PriceWithoutVatCheck)
        Me.PriceCheckGroup.Controls.Add(Me.GroupBox1)
        Me.PriceCheckGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PriceCheckGroup.Location = New System.Drawing.Point(212, 163)
        Me.PriceCheckGroup.Name = "gp_2"
        Me.PriceCheckGroup.Size = New System.Drawing.Size(461, 145)
        Me.PriceCheckGroup.TabIndex = 108
        Me.PriceCheckGroup.TabStop = False
        '
        'NewTariffCheck
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.NewTariffCheck.Appearance = Appearance3
        Me.NewTariffCheck.BackColor = System.Drawing.Color.Transparent
        Me.NewTariffCheck.BitAsociado = 0
        Me.NewTariffCheck.BloquearEdicion = False
        Me.NewTariffCheck.Location = New System.Drawing.Point(17, 64)
        Me.NewTariffCheck.Name = "chk_nuevatarifa"
        Me.NewTariffCheck.Size = New System.Drawing.Size(136, 18)
        Me.NewTariffCheck.TabIndex = 67
        Me.NewTariffCheck.Text = "Nueva Tarifa"
        Me.NewTariffCheck.Visible = False
        '
        'PriceWithVatCheck
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceWithVatCheck.Appearance = Appearance4
        Me.PriceWithVatCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceWithVatCheck.BitAsociado = 0
        Me.PriceWithVatCheck.BloquearEdicion = False
        Me.PriceWithVatCheck.Location = New System.Drawing.Point(17, 43)
        Me.PriceWithVatCheck.Name = "chk_precioconiva"
        Me.PriceWithVatCheck.Size = New System.Drawing.Size(136, 18)
        Me.PriceWithVatCheck.TabIndex = 1
        Me.PriceWithVatCheck.Text = "Precio Con IVA"
        '
        'PriceWithoutVatCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceWithoutVatCheck.Appearance = Appearance5
        Me.PriceWithoutVatCheck.BackColor = System.Drawing.Color.Transparent
        Me.PriceWithoutVatCheck.BitAsociado = 0
        Me.PriceWithoutVatCheck.BloquearEdicion = False
        Me.PriceWithoutVatCheck.Location = New System.Drawing.Point(17, 19)
        Me.PriceWithoutVatCheck.Name = "chk_preciosiniva"
        Me.PriceWithoutVatCheck.Size = New System.Drawing.Size(136, 18)
        Me.PriceWithoutVatCheck.TabIndex = 0
        Me.PriceWithoutVatCheck.Text = "Precio Sin IVA"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TariffEditor)
        Me.GroupBox1.Controls.Add(Me.txt_descripcion)
        Me.GroupBox1.Location = New System.Drawing.Point(156, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 78)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Código"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(104, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Descripción"
        '
        'TariffEditor
        '
        Me.TariffEditor.Location = New System.Drawing.Point(13, 41)
        Me.TariffEditor.MaskInput = "nn"
        Me.TariffEditor.Name = "txt_tarifa"
        Me.TariffEditor.Size = New System.Drawing.Size(88, 22)
        Me.TariffEditor.TabIndex = 68
        Me.TariffEditor.Value = Nothing
        '
        'txt_descripcion
        '
        Me.txt_descripcion.Location = New System.Drawing.Point(107, 41)
        Me.txt_descripcion.MaxLength = 40
        Me.txt_descripcion.Name = "txt_descripcion"
        Me.txt_descripcion.Size = New System.Drawing.Size(181, 22)
        Me.txt_descripcion.TabIndex = 69
        '
        'TariffBindingSource
        '
        Me.TariffBindingSource.DataMember = "Tarifas"
        Me.TariffBindingSource.DataSource = Me.TariffDataSet
        '
        'TariffDataSet
        '
        Me.TariffDataSet.DataSetName = "DsTarifas"
        Me.TariffDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gp_opciones
        '
        Me.gp_opciones.BackColor = System.Drawing.Color.White
        Me.gp_opciones.Controls.Add(Me.VariationGroup)
        Me.gp_opciones.Controls.Add(Me.CopyModeOption)
        Me.gp_opciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gp_opciones.Location = New System.Drawing.Point(6, 6)
        Me.gp_opciones.Name = "gp_opciones"
        Me.gp_opciones.Size = New System.Drawing.Size(667, 155)
        Me.gp_opciones.TabIndex = 109
        Me.gp_opciones.TabStop = False
        Me.gp_opciones.Text = "Opciones"
        '
        'VariationGroup
        '
        Me.VariationGroup.Controls.Add(Me.VariationLabel)
        Me.VariationGroup.Controls.Add(Me.QuantityEditor)
        Me.VariationGroup.Controls.Add(Me.RoundingEditor)
        Me.VariationGroup.Controls.Add(Me.RoundingCheck)
        Me.VariationGroup.Controls.Add(Me.PercentOrAmountOption)
        Me.VariationGroup.Controls.Add(Me.IncDecOption)
        Me.VariationGroup.Location = New System.Drawing.Point(225, 10)
        Me.VariationGroup.Name = "gp_var"
        Me.VariationGroup.Size = New System.Drawing.Size(430, 136)
        Me.VariationGroup.TabIndex = 66
        Me.VariationGroup.TabStop = False
        '
        'VariationLabel
        '
        Me.VariationLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VariationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VariationLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariationLabel.Location = New System.Drawing.Point(8, 13)
        Me.VariationLabel.Name = "LblFecha"
        Me.VariationLabel.Size = New System.Drawing.Size(416, 29)
        Me.VariationLabel.TabIndex = 65
        Me.VariationLabel.Text = "Variación"
        Me.VariationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuantityEditor
        '
        Me.QuantityEditor.Location = New System.Drawing.Point(169, 98)
        Me.QuantityEditor.MaskInput = " n,nnn,nnn.nn"
        Me.QuantityEditor.Name = "txt_cantidad"
        Me.QuantityEditor.Size = New System.Drawing.Size(88, 22)
        Me.QuantityEditor.TabIndex = 5
        Me.QuantityEditor.Value = Nothing
        '
        'RoundingEditor
        '
        Me.RoundingEditor.Location = New System.Drawing.Point(314, 98)
        Me.RoundingEditor.MaskInput = "nnnn.nn"
        Me.RoundingEditor.Name = "txt_redondeo"
        Me.RoundingEditor.Size = New System.Drawing.Size(88, 22)
        Me.RoundingEditor.TabIndex = 4
        Me.RoundingEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'RoundingCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.RoundingCheck.Appearance = Appearance6
        Me.RoundingCheck.BackColor = System.Drawing.Color.Transparent
        Me.RoundingCheck.BitAsociado = 0
        Me.RoundingCheck.BloquearEdicion = False
        Me.RoundingCheck.Location = New System.Drawing.Point(295, 47)
        Me.RoundingCheck.Name = "uchk_redondeo"
        Me.RoundingCheck.Size = New System.Drawing.Size(129, 37)
        Me.RoundingCheck.TabIndex = 3
        Me.RoundingCheck.Text = "Redondear a Multiplo de"
        '
        'PercentOrAmountOption
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PercentOrAmountOption.Appearance = Appearance7
        Me.PercentOrAmountOption.BackColor = System.Drawing.Color.Transparent
        Me.PercentOrAmountOption.BloquearEdicion = False
        Me.PercentOrAmountOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentOrAmountOption.CheckedIndex = 0
        Me.PercentOrAmountOption.ItemAppearance = Appearance8
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Porcentaje"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Cantidad"
        Me.PercentOrAmountOption.Items.Add(ValueListItem1)
        Me.PercentOrAmountOption.Items.Add(ValueListItem2)
        Me.PercentOrAmountOption.Location = New System.Drawing.Point(158, 50)
        Me.PercentOrAmountOption.Name = "uopt_por_cant"
        Me.PercentOrAmountOption.Size = New System.Drawing.Size(131, 37)
        Me.PercentOrAmountOption.TabIndex = 2
        Me.PercentOrAmountOption.Text = "Porcentaje"
        '
        'IncDecOption
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Me.IncDecOption.Appearance = Appearance9
        Me.IncDecOption.BackColor = System.Drawing.Color.Transparent
        Me.IncDecOption.BloquearEdicion = False
        Me.IncDecOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.IncDecOption.CheckedIndex = 0
        Me.IncDecOption.ItemAppearance = Appearance10
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Incrementar"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "Decrementar"
        Me.IncDecOption.Items.Add(ValueListItem3)
        Me.IncDecOption.Items.Add(ValueListItem4)
        Me.IncDecOption.Location = New System.Drawing.Point(8, 50)
        Me.IncDecOption.Name = "uopt_inc_dec"
        Me.IncDecOption.Size = New System.Drawing.Size(142, 37)
        Me.IncDecOption.TabIndex = 1
        Me.IncDecOption.Text = "Incrementar"
        '
        'CopyModeOption
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.CopyModeOption.Appearance = Appearance11
        Me.CopyModeOption.BackColor = System.Drawing.Color.Transparent
        Me.CopyModeOption.BloquearEdicion = False
        Me.CopyModeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.CopyModeOption.CheckedIndex = 0
        Me.CopyModeOption.ItemAppearance = Appearance12
        ValueListItem5.DataValue = CType(0, Short)
        ValueListItem5.DisplayText = "Copiar"
        ValueListItem6.DataValue = CType(1, Short)
        ValueListItem6.DisplayText = "Variar"
        ValueListItem7.DataValue = CType(2, Short)
        ValueListItem7.DisplayText = "Copiar y Variar"
        Me.CopyModeOption.Items.Add(ValueListItem5)
        Me.CopyModeOption.Items.Add(ValueListItem6)
        Me.CopyModeOption.Items.Add(ValueListItem7)
        Me.CopyModeOption.ItemSpacingVertical = 5
        Me.CopyModeOption.Location = New System.Drawing.Point(15, 25)
        Me.CopyModeOption.Name = "uopt_opciones"
        Me.CopyModeOption.Size = New System.Drawing.Size(183, 79)
        Me.CopyModeOption.TabIndex = 0
        Me.CopyModeOption.Text = "Copiar"
        '
        'PriceTypeGroup
        '
        Me.PriceTypeGroup.BackColor = System.Drawing.Color.White
        Me.PriceTypeGroup.Controls.Add(Me.PriceTypeOption)
        Me.PriceTypeGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PriceTypeGroup.Location = New System.Drawing.Point(7, 163)
        Me.PriceTypeGroup.Name = "gp_1"
        Me.PriceTypeGroup.Size = New System.Drawing.Size(197, 145)
        Me.PriceTypeGroup.TabIndex = 110
        Me.PriceTypeGroup.TabStop = False
        '
        'PriceTypeOption
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.PriceTypeOption.Appearance = Appearance13
        Me.PriceTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.PriceTypeOption.BloquearEdicion = False
        Me.PriceTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.PriceTypeOption.CheckedIndex = 0
        Me.PriceTypeOption.ItemAppearance = Appearance14
        ValueListItem8.DataValue = CType(0, Short)
        ValueListItem8.DisplayText = "Precio Sin IVA"
        ValueListItem9.DataValue = CType(1, Short)
        ValueListItem9.DisplayText = "Precio Con IVA"
        Me.PriceTypeOption.Items.Add(ValueListItem8)
        Me.PriceTypeOption.Items.Add(ValueListItem9)
        Me.PriceTypeOption.ItemSpacingVertical = 5
        Me.PriceTypeOption.Location = New System.Drawing.Point(15, 19)
        Me.PriceTypeOption.Name = "opt_precios"
        Me.PriceTypeOption.Size = New System.Drawing.Size(179, 110)
        Me.PriceTypeOption.TabIndex = 3
        Me.PriceTypeOption.Text = "Precio Sin IVA"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance15
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(27, 10)
        Me.HelpButton.Name = "TellaNoBotonSinFoco1"
        Me.HelpButton.PressedAppearance = Appearance15
        Me.HelpButton.Size = New System.Drawing.Size(125, 42)
        Me.HelpButton.TabIndex = 111
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.gp_opciones)
        Me.Panel1.Controls.Add(Me.PriceCheckGroup)
        Me.Panel1.Controls.Add(Me.PriceTypeGroup)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(680, 315)
        Me.Panel1.TabIndex = 111
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance16
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(191, 10)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance16
        Me.KeyboardButton.Size = New System.Drawing.Size(125, 42)
        Me.KeyboardButton.TabIndex = 116
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PriceModificationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(692, 391)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormModMasiva_PreciosTarifas"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE PRECIOS DE TARIFAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PriceCheckGroup.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TariffEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_opciones.ResumeLayout(False)
        Me.VariationGroup.ResumeLayout(False)
        Me.VariationGroup.PerformLayout()
        CType(Me.QuantityEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundingEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercentOrAmountOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncDecOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyModeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PriceTypeGroup.ResumeLayout(False)
        CType(Me.PriceTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PriceCheckGroup As System.Windows.Forms.GroupBox
    Friend WithEvents gp_opciones As System.Windows.Forms.GroupBox
    Friend WithEvents PriceTypeGroup As System.Windows.Forms.GroupBox
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CopyModeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents QuantityEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoundingEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoundingCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PercentOrAmountOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents IncDecOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents VariationLabel As System.Windows.Forms.Label
    Friend WithEvents VariationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NewTariffCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceWithVatCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceWithoutVatCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PriceTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TariffEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents txt_descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TariffDataSet As CapaDatos_Gestion.DsTarifas
    Friend WithEvents TariffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
