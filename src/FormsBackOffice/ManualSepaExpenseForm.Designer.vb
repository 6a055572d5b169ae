Imports CapaDatos
Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManualSepaExpenseForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Opcion_Gastos = New CapaUtil.TellaNoEditorOption()
        Me.Proveedor_Empleado = New CapaUtil.TellaNoEditorOption()
        Me.TotalAmountField = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ExpenseTypeField = New CapaUtil.TellaNoLabelFormat()
        Me.ExpenseTypeLookup = New CapaUtil.TellaNoLabelAsociado()
        Me.Tipo_RemesaLabel = New System.Windows.Forms.Label()
        Me.Fecha = New CapaUtil.TellaNoLabelFormat()
        Me.Fecha_AlbaranLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Nombre = New CapaUtil.TellaNoLabelAsociado()
        Me.Persona = New CapaUtil.TellaNoLabelFormat()
        Me.Codigo_ClienteLabel = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.SearchExpenseButton = New CapaUtil.TellaNoBotonClick()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.ViewExpenseButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.ExpenseCountField = New CapaUtil.TellaNoLabelFormat()
        Me.ExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseDataSet = New CapaDatos.DsGastos()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ViewExpenseButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 538)
        Me.PanelPie.Size = New System.Drawing.Size(755, 70)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Grid)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Size = New System.Drawing.Size(755, 608)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Grid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ExpenseCountField)
        Me.Panel2.Controls.Add(Me.Opcion_Gastos)
        Me.Panel2.Controls.Add(Me.Proveedor_Empleado)
        Me.Panel2.Controls.Add(Me.TotalAmountField)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ExpenseTypeField)
        Me.Panel2.Controls.Add(Me.ExpenseTypeLookup)
        Me.Panel2.Controls.Add(Me.Tipo_RemesaLabel)
        Me.Panel2.Controls.Add(Me.Fecha)
        Me.Panel2.Controls.Add(Me.Fecha_AlbaranLabel)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Nombre)
        Me.Panel2.Controls.Add(Me.Persona)
        Me.Panel2.Controls.Add(Me.Codigo_ClienteLabel)
        Me.Panel2.Controls.Add(Me.LblCodigo)
        Me.Panel2.Controls.Add(Me.SearchExpenseButton)
        Me.Panel2.Controls.Add(Me.DescriptionLabel)
        Me.Panel2.Location = New System.Drawing.Point(7, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(743, 274)
        Me.Panel2.TabIndex = 67
        '
        'Opcion_Gastos
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.Opcion_Gastos.Appearance = Appearance1
        Me.Opcion_Gastos.BackColor = System.Drawing.Color.Transparent
        Me.Opcion_Gastos.BloquearEdicion = False
        Me.Opcion_Gastos.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opcion_Gastos.ItemAppearance = Appearance20
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Compras"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Gastos"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Nóminas"
        Me.Opcion_Gastos.Items.Add(ValueListItem1)
        Me.Opcion_Gastos.Items.Add(ValueListItem2)
        Me.Opcion_Gastos.Items.Add(ValueListItem3)
        Me.Opcion_Gastos.ItemSpacingVertical = 2
        Me.Opcion_Gastos.Location = New System.Drawing.Point(308, 59)
        Me.Opcion_Gastos.Name = "Opcion_Gastos"
        Me.Opcion_Gastos.Size = New System.Drawing.Size(148, 52)
        Me.Opcion_Gastos.TabIndex = 512
        Me.Opcion_Gastos.TextIndentation = 2
        '
        'Proveedor_Empleado
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.Proveedor_Empleado.Appearance = Appearance3
        Me.Proveedor_Empleado.BackColor = System.Drawing.Color.Transparent
        Me.Proveedor_Empleado.BloquearEdicion = False
        Me.Proveedor_Empleado.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Proveedor_Empleado.ItemAppearance = Appearance22
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Proveedor"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Empleado"
        Me.Proveedor_Empleado.Items.Add(ValueListItem4)
        Me.Proveedor_Empleado.Items.Add(ValueListItem5)
        Me.Proveedor_Empleado.ItemSpacingVertical = 2
        Me.Proveedor_Empleado.Location = New System.Drawing.Point(308, 154)
        Me.Proveedor_Empleado.Name = "Proveedor_Empleado"
        Me.Proveedor_Empleado.Size = New System.Drawing.Size(105, 38)
        Me.Proveedor_Empleado.TabIndex = 511
        Me.Proveedor_Empleado.TextIndentation = 2
        '
        'TotalAmountField
        '
        Me.TotalAmountField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalAmountField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalAmountField.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TotalAmountField.Location = New System.Drawing.Point(168, 237)
        Me.TotalAmountField.Name = "TotalImporte"
        Me.TotalAmountField.Size = New System.Drawing.Size(134, 20)
        Me.TotalAmountField.TabIndex = 491
        Me.TotalAmountField.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalAmountField.Value = Nothing
        Me.TotalAmountField.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalAmountField.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalAmountField.VerMoneda = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(45, 239)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "TOTAL "
        '
        'ExpenseTypeField
        '
        Me.ExpenseTypeField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExpenseTypeField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpenseTypeField.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ExpenseTypeField.Location = New System.Drawing.Point(168, 126)
        Me.ExpenseTypeField.Name = "TipoGasto"
        Me.ExpenseTypeField.Size = New System.Drawing.Size(50, 21)
        Me.ExpenseTypeField.TabIndex = 489
        Me.ExpenseTypeField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExpenseTypeField.Value = Nothing
        Me.ExpenseTypeField.VerFechaLimite = New Date(CType(0, Long))
        '
        'ExpenseTypeLookup
        '
        Me.ExpenseTypeLookup.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExpenseTypeLookup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpenseTypeLookup.Cfg01_ControlEnlace = Nothing
        Me.ExpenseTypeLookup.cfg02_TablaLectura = Nothing
        Me.ExpenseTypeLookup.cfg03_ColumnaLectura = Nothing
        Me.ExpenseTypeLookup.cfg04_ColumnaMostrar = Nothing
        Me.ExpenseTypeLookup.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ExpenseTypeLookup.Location = New System.Drawing.Point(224, 126)
        Me.ExpenseTypeLookup.Name = "LblTipoGasto"
        Me.ExpenseTypeLookup.Size = New System.Drawing.Size(181, 20)
        Me.ExpenseTypeLookup.TabIndex = 484
        Me.ExpenseTypeLookup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExpenseTypeLookup.UseMnemonic = False
        '
        'Tipo_RemesaLabel
        '
        Me.Tipo_RemesaLabel.AutoSize = True
        Me.Tipo_RemesaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_RemesaLabel.Location = New System.Drawing.Point(45, 131)
        Me.Tipo_RemesaLabel.Name = "Tipo_RemesaLabel"
        Me.Tipo_RemesaLabel.Size = New System.Drawing.Size(67, 15)
        Me.Tipo_RemesaLabel.TabIndex = 481
        Me.Tipo_RemesaLabel.Text = "Tipo Gasto"
        '
        'Fecha
        '
        Me.Fecha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fecha.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Fecha.Location = New System.Drawing.Point(168, 59)
        Me.Fecha.Name = "Fecha"
        Me.Fecha.Size = New System.Drawing.Size(85, 21)
        Me.Fecha.TabIndex = 478
        Me.Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Fecha.Value = Nothing
        Me.Fecha.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha_AlbaranLabel
        '
        Me.Fecha_AlbaranLabel.AutoSize = True
        Me.Fecha_AlbaranLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_AlbaranLabel.Location = New System.Drawing.Point(45, 62)
        Me.Fecha_AlbaranLabel.Name = "Fecha_AlbaranLabel"
        Me.Fecha_AlbaranLabel.Size = New System.Drawing.Size(41, 15)
        Me.Fecha_AlbaranLabel.TabIndex = 475
        Me.Fecha_AlbaranLabel.Text = "Fecha"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(45, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 15)
        Me.Label14.TabIndex = 472
        Me.Label14.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre.Cfg01_ControlEnlace = Nothing
        Me.Nombre.cfg02_TablaLectura = Nothing
        Me.Nombre.cfg03_ColumnaLectura = Nothing
        Me.Nombre.cfg04_ColumnaMostrar = Nothing
        Me.Nombre.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Nombre.Location = New System.Drawing.Point(168, 195)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(385, 20)
        Me.Nombre.TabIndex = 462
        Me.Nombre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Nombre.UseMnemonic = False
        '
        'Persona
        '
        Me.Persona.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Persona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Persona.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Persona.Location = New System.Drawing.Point(168, 164)
        Me.Persona.Name = "Persona"
        Me.Persona.Size = New System.Drawing.Size(67, 21)
        Me.Persona.TabIndex = 461
        Me.Persona.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Persona.Value = Nothing
        Me.Persona.VerFechaLimite = New Date(CType(0, Long))
        '
        'Codigo_ClienteLabel
        '
        Me.Codigo_ClienteLabel.AutoSize = True
        Me.Codigo_ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_ClienteLabel.Location = New System.Drawing.Point(45, 167)
        Me.Codigo_ClienteLabel.Name = "Codigo_ClienteLabel"
        Me.Codigo_ClienteLabel.Size = New System.Drawing.Size(46, 15)
        Me.Codigo_ClienteLabel.TabIndex = 460
        Me.Codigo_ClienteLabel.Text = "Código"
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(45, 26)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 23
        Me.LblCodigo.Text = "Código"
        '
        'SearchExpenseButton
        '
        Me.SearchExpenseButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchExpenseButton.CausesValidation = False
        Me.SearchExpenseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchExpenseButton.Location = New System.Drawing.Point(259, 23)
        Me.SearchExpenseButton.Name = "BuscarGasto"
        Me.SearchExpenseButton.Size = New System.Drawing.Size(43, 22)
        Me.SearchExpenseButton.TabIndex = 53
        Me.SearchExpenseButton.TabStop = False
        Me.SearchExpenseButton.Text = ". . ."
        Me.SearchExpenseButton.UseVisualStyleBackColor = False
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(308, 23)
        Me.DescriptionLabel.Name = "LabelDescripcion"
        Me.DescriptionLabel.Size = New System.Drawing.Size(377, 22)
        Me.DescriptionLabel.TabIndex = 54
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ViewExpenseButton
        '
        Me.ViewExpenseButton.Appearance = Appearance8
        Me.ViewExpenseButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewExpenseButton.ConHover = True
        Me.ViewExpenseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewExpenseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewExpenseButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ViewExpenseButton.Image = Nothing
        Me.ViewExpenseButton.Location = New System.Drawing.Point(306, 15)
        Me.ViewExpenseButton.Name = "IrGasto"
        Me.ViewExpenseButton.PressedAppearance = Appearance8
        Me.ViewExpenseButton.Size = New System.Drawing.Size(157, 39)
        Me.ViewExpenseButton.TabIndex = 71
        Me.ViewExpenseButton.Text = "Consultar"
        Me.ViewExpenseButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewExpenseButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(577, 15)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(157, 39)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar y Salir"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(32, 15)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(157, 39)
        Me.CancelButton.TabIndex = 69
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.ExpenseBindingSource
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance6
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance2
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance10
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance11
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(7, 288)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(743, 246)
        Me.Grid.TabIndex = 69
        '
        'ExpenseCountField
        '
        Me.ExpenseCountField.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExpenseCountField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpenseCountField.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ExpenseCountField.Location = New System.Drawing.Point(168, 23)
        Me.ExpenseCountField.Name = "NumGastos"
        Me.ExpenseCountField.Size = New System.Drawing.Size(85, 21)
        Me.ExpenseCountField.TabIndex = 513
        Me.ExpenseCountField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExpenseCountField.Value = Nothing
        Me.ExpenseCountField.VerFechaLimite = New Date(CType(0, Long))
        '
        'ExpenseBindingSource
        '
        Me.ExpenseBindingSource.DataMember = "VistaGastosSEPA"
        Me.ExpenseBindingSource.DataSource = Me.ExpenseDataSet
        '
        'ExpenseDataSet
        '
        Me.ExpenseDataSet.DataSetName = "DsGastos"
        Me.ExpenseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ManualSepaExpenseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 608)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormSeleccionManualGastosSEPA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SELECCIÓN MANUAL"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Opcion_Gastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proveedor_Empleado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblCodigo As Label
    Friend WithEvents SearchExpenseButton As TellaNoBotonClick
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents CancelButton As TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As TellaNoBotonSinFoco
    Friend WithEvents Nombre As TellaNoLabelAsociado
    Friend WithEvents Persona As TellaNoLabelFormat
    Friend WithEvents ExpenseTypeLookup As TellaNoLabelAsociado
    Friend WithEvents Fecha As TellaNoLabelFormat
    Friend WithEvents ExpenseTypeField As TellaNoLabelFormat
    Friend WithEvents TotalAmountField As TellaNoLabelFormat
    Friend WithEvents ViewExpenseButton As TellaNoBotonSinFoco
    Private WithEvents Label4 As Label
    Private WithEvents Tipo_RemesaLabel As Label
    Private WithEvents Fecha_AlbaranLabel As Label
    Private WithEvents Label14 As Label
    Private WithEvents Codigo_ClienteLabel As Label
    Friend WithEvents Grid As TellaNoGrid
    Friend WithEvents Proveedor_Empleado As TellaNoEditorOption
    Friend WithEvents ExpenseBindingSource As BindingSource
    Friend WithEvents ExpenseDataSet As DsGastos
    Friend WithEvents Opcion_Gastos As TellaNoEditorOption
    Friend WithEvents ExpenseCountField As TellaNoLabelFormat
    Private WithEvents FormatoEdicion As zClsFoco
End Class
