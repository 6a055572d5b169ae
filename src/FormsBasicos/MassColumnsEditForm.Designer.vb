<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MassColumnsEditForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DecimalEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ColorPicker = New CapaUtil.TellaNoEditorColor()
        Me.StringEditor = New CapaUtil.TellaNoEditorTexto()
        Me.BooleanEditor = New CapaUtil.TellaNoEditorCheck()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.CodeEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.SearchLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.MandatoryOption = New CapaUtil.TellaNoEditorOption()
        Me.AssociationOption = New CapaUtil.TellaNoEditorOption()
        Me.GreenPointOption = New CapaUtil.TellaNoEditorOption()
        Me.RoundingOption = New CapaUtil.TellaNoEditorOption()
        Me.InvoiceOption = New CapaUtil.TellaNoEditorOption()
        Me.DocumentOption = New CapaUtil.TellaNoEditorOption()
        Me.TariffOption = New CapaUtil.TellaNoEditorOption()
        Me.OfferOption = New CapaUtil.TellaNoEditorOption()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.SerieEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Producto_Servicio = New CapaUtil.TellaNoEditorOption()
        Me.GenderOption = New CapaUtil.TellaNoEditorOption()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.DecimalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StringEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MandatoryOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssociationOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenPointOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoundingOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfferOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerieEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Producto_Servicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenderOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.KeyboardButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 152)
        Me.PanelPie.Size = New System.Drawing.Size(499, 56)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(499, 208)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(25, 7)
        Me.CancelButton.Name = "btn_cancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(129, 40)
        Me.CancelButton.TabIndex = 0
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(345, 7)
        Me.AcceptButton.Name = "btn_aceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(129, 40)
        Me.AcceptButton.TabIndex = 1
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DecimalEditor
        '
        Me.DecimalEditor.Location = New System.Drawing.Point(110, 69)
        Me.DecimalEditor.MaskInput = "{currency:9.2}"
        Me.DecimalEditor.Name = "txt_decimal"
        Me.DecimalEditor.Size = New System.Drawing.Size(271, 27)
        Me.DecimalEditor.TabIndex = 70
        Me.DecimalEditor.Value = Nothing
        '
        'ColorPicker
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorDisabled = System.Drawing.Color.White
        Me.ColorPicker.Appearance = Appearance3
        Me.ColorPicker.Location = New System.Drawing.Point(107, 69)
        Me.ColorPicker.Name = "sel_color"
        Me.ColorPicker.Size = New System.Drawing.Size(271, 27)
        Me.ColorPicker.TabIndex = 71
        Me.ColorPicker.Text = "Control"
        '
        'StringEditor
        '
        Me.StringEditor.Location = New System.Drawing.Point(107, 69)
        Me.StringEditor.Name = "txt_string"
        Me.StringEditor.Size = New System.Drawing.Size(274, 27)
        Me.StringEditor.TabIndex = 72
        '
        'BooleanEditor
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BooleanEditor.Appearance = Appearance4
        Me.BooleanEditor.BackColor = System.Drawing.Color.Transparent
        Me.BooleanEditor.BitAsociado = 0
        Me.BooleanEditor.BloquearEdicion = False
        Me.BooleanEditor.Location = New System.Drawing.Point(110, 72)
        Me.BooleanEditor.Name = "uchk_boolean"
        Me.BooleanEditor.Size = New System.Drawing.Size(250, 15)
        Me.BooleanEditor.TabIndex = 73
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(31, 7)
        Me.TitleLabel.Name = "lbl_titulo"
        Me.TitleLabel.Size = New System.Drawing.Size(423, 30)
        Me.TitleLabel.TabIndex = 74
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchButton
        '
        Me.SearchButton.CausesValidation = False
        Me.SearchButton.Cfg01_ControlEnlace = Nothing
        Me.SearchButton.Cfg02_TablaSQL = Nothing
        Me.SearchButton.Cfg03_ColumnasSQL = "*"
        Me.SearchButton.Cfg04_WhereSQL = ""
        Me.SearchButton.Cfg05_OrderBySQL = ""
        Me.SearchButton.Cfg06_Enlazado_A_Clave = False
        Me.SearchButton.Location = New System.Drawing.Point(149, 68)
        Me.SearchButton.Name = "zbtn_buscador"
        Me.SearchButton.Size = New System.Drawing.Size(51, 29)
        Me.SearchButton.TabIndex = 76
        Me.SearchButton.TabStop = False
        Me.SearchButton.Text = ". . ."
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'CodeEditor
        '
        Me.CodeEditor.Location = New System.Drawing.Point(56, 69)
        Me.CodeEditor.MaskInput = "nnnnnnnn"
        Me.CodeEditor.Name = "ztxt_codigo"
        Me.CodeEditor.Size = New System.Drawing.Size(88, 27)
        Me.CodeEditor.TabIndex = 77
        Me.CodeEditor.Value = Nothing
        '
        'SearchLabel
        '
        Me.SearchLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchLabel.Cfg01_ControlEnlace = Nothing
        Me.SearchLabel.cfg02_TablaLectura = Nothing
        Me.SearchLabel.cfg03_ColumnaLectura = Nothing
        Me.SearchLabel.cfg04_ColumnaMostrar = Nothing
        Me.SearchLabel.Location = New System.Drawing.Point(206, 69)
        Me.SearchLabel.Name = "zlbl_buscador"
        Me.SearchLabel.Size = New System.Drawing.Size(231, 27)
        Me.SearchLabel.TabIndex = 413
        Me.SearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SearchLabel.UseMnemonic = False
        '
        'MandatoryOption
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.MandatoryOption.Appearance = Appearance5
        Me.MandatoryOption.BackColor = System.Drawing.Color.Transparent
        Me.MandatoryOption.BloquearEdicion = False
        Me.MandatoryOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MandatoryOption.ItemAppearance = Appearance6
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Obligatoriedad de Base"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Obligatoriedad de Auxiliar"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Indiferente"
        Me.MandatoryOption.Items.Add(ValueListItem1)
        Me.MandatoryOption.Items.Add(ValueListItem2)
        Me.MandatoryOption.Items.Add(ValueListItem3)
        Me.MandatoryOption.ItemSpacingVertical = 5
        Me.MandatoryOption.Location = New System.Drawing.Point(107, 44)
        Me.MandatoryOption.Name = "uopt_obligatorio"
        Me.MandatoryOption.Size = New System.Drawing.Size(174, 71)
        Me.MandatoryOption.TabIndex = 414
        '
        'AssociationOption
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.AssociationOption.Appearance = Appearance7
        Me.AssociationOption.BackColor = System.Drawing.Color.Transparent
        Me.AssociationOption.BloquearEdicion = False
        Me.AssociationOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AssociationOption.ItemAppearance = Appearance8
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "No Asociar"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Asociar a un Departamento"
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "Asociar a una Maxi-Pantalla"
        Me.AssociationOption.Items.Add(ValueListItem4)
        Me.AssociationOption.Items.Add(ValueListItem5)
        Me.AssociationOption.Items.Add(ValueListItem6)
        Me.AssociationOption.ItemSpacingVertical = 5
        Me.AssociationOption.Location = New System.Drawing.Point(107, 45)
        Me.AssociationOption.Name = "uopt_asoc"
        Me.AssociationOption.Size = New System.Drawing.Size(186, 70)
        Me.AssociationOption.TabIndex = 415
        '
        'GreenPointOption
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Me.GreenPointOption.Appearance = Appearance9
        Me.GreenPointOption.BackColor = System.Drawing.Color.Transparent
        Me.GreenPointOption.BloquearEdicion = False
        Me.GreenPointOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GreenPointOption.ItemAppearance = Appearance10
        ValueListItem7.DataValue = 1
        ValueListItem7.DisplayText = "Por Importe"
        ValueListItem8.DataValue = 2
        ValueListItem8.DisplayText = "Por Porcentaje"
        Me.GreenPointOption.Items.Add(ValueListItem7)
        Me.GreenPointOption.Items.Add(ValueListItem8)
        Me.GreenPointOption.ItemSpacingHorizontal = 2
        Me.GreenPointOption.ItemSpacingVertical = 10
        Me.GreenPointOption.Location = New System.Drawing.Point(107, 49)
        Me.GreenPointOption.Name = "uopt_puntoverde"
        Me.GreenPointOption.Size = New System.Drawing.Size(111, 51)
        Me.GreenPointOption.TabIndex = 443
        Me.GreenPointOption.TextIndentation = 2
        '
        'RoundingOption
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 9.0!
        Me.RoundingOption.Appearance = Appearance11
        Me.RoundingOption.BackColor = System.Drawing.Color.Transparent
        Me.RoundingOption.BloquearEdicion = False
        Me.RoundingOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.RoundingOption.ItemAppearance = Appearance12
        ValueListItem9.DataValue = 1
        ValueListItem9.DisplayText = "No Redondear"
        ValueListItem10.DataValue = 2
        ValueListItem10.DisplayText = "Redondear al Alza"
        ValueListItem11.DataValue = 3
        ValueListItem11.DisplayText = "Redondear a la Baja"
        Me.RoundingOption.Items.Add(ValueListItem9)
        Me.RoundingOption.Items.Add(ValueListItem10)
        Me.RoundingOption.Items.Add(ValueListItem11)
        Me.RoundingOption.ItemSpacingVertical = 5
        Me.RoundingOption.Location = New System.Drawing.Point(107, 51)
        Me.RoundingOption.Name = "uopt_Tipo_Redondeo"
        Me.RoundingOption.Size = New System.Drawing.Size(144, 65)
        Me.RoundingOption.TabIndex = 444
        '
        'InvoiceOption
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Me.InvoiceOption.Appearance = Appearance13
        Me.InvoiceOption.BackColor = System.Drawing.Color.Transparent
        Me.InvoiceOption.BloquearEdicion = False
        Me.InvoiceOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.InvoiceOption.ItemAppearance = Appearance14
        Me.InvoiceOption.ItemOrigin = New System.Drawing.Point(2, 2)
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        ValueListItem12.Appearance = Appearance15
        ValueListItem12.DataValue = 1
        ValueListItem12.DisplayText = "Emitir Albarán"
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        ValueListItem13.Appearance = Appearance16
        ValueListItem13.DataValue = 2
        ValueListItem13.DisplayText = "Emitir Factura"
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        ValueListItem14.Appearance = Appearance17
        ValueListItem14.DataValue = 3
        ValueListItem14.DisplayText = "Indistinto"
        Me.InvoiceOption.Items.Add(ValueListItem12)
        Me.InvoiceOption.Items.Add(ValueListItem13)
        Me.InvoiceOption.Items.Add(ValueListItem14)
        Me.InvoiceOption.ItemSpacingHorizontal = 2
        Me.InvoiceOption.ItemSpacingVertical = 2
        Me.InvoiceOption.Location = New System.Drawing.Point(107, 50)
        Me.InvoiceOption.Name = "opt_facturarQH"
        Me.InvoiceOption.Size = New System.Drawing.Size(118, 60)
        Me.InvoiceOption.TabIndex = 445
        Me.InvoiceOption.TextIndentation = 2
        '
        'DocumentOption
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.DocumentOption.Appearance = Appearance18
        Me.DocumentOption.BackColor = System.Drawing.Color.Transparent
        Me.DocumentOption.BloquearEdicion = False
        Me.DocumentOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.DocumentOption.ItemAppearance = Appearance19
        ValueListItem15.DataValue = 1
        ValueListItem15.DisplayText = "Albaranes"
        ValueListItem16.DataValue = 2
        ValueListItem16.DisplayText = "Tickets"
        ValueListItem17.DataValue = 3
        ValueListItem17.DisplayText = "Indistinto"
        Me.DocumentOption.Items.Add(ValueListItem15)
        Me.DocumentOption.Items.Add(ValueListItem16)
        Me.DocumentOption.Items.Add(ValueListItem17)
        Me.DocumentOption.ItemSpacingHorizontal = 2
        Me.DocumentOption.ItemSpacingVertical = 2
        Me.DocumentOption.Location = New System.Drawing.Point(108, 52)
        Me.DocumentOption.Name = "opt_Opcion_Documentos_Tpv"
        Me.DocumentOption.Size = New System.Drawing.Size(96, 59)
        Me.DocumentOption.TabIndex = 446
        '
        'TariffOption
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Me.TariffOption.Appearance = Appearance20
        Me.TariffOption.BackColor = System.Drawing.Color.Transparent
        Me.TariffOption.BloquearEdicion = False
        Me.TariffOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TariffOption.ItemAppearance = Appearance21
        Appearance22.FontData.BoldAsString = "True"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 9.0!
        ValueListItem18.Appearance = Appearance22
        ValueListItem18.DataValue = 1
        ValueListItem18.DisplayText = "Aplicar Tarifa General del TPV"
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        ValueListItem19.Appearance = Appearance23
        ValueListItem19.DataValue = 4
        ValueListItem19.DisplayText = "Aplicar Tarifa Tpv nº "
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        ValueListItem20.Appearance = Appearance24
        ValueListItem20.DataValue = 2
        ValueListItem20.DisplayText = "Aplicar Precios Gestión Cliente"
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        ValueListItem21.Appearance = Appearance25
        ValueListItem21.DataValue = 3
        ValueListItem21.DisplayText = "Aplicar la más Ventajosa"
        Me.TariffOption.Items.Add(ValueListItem18)
        Me.TariffOption.Items.Add(ValueListItem19)
        Me.TariffOption.Items.Add(ValueListItem20)
        Me.TariffOption.Items.Add(ValueListItem21)
        Me.TariffOption.ItemSpacingHorizontal = 2
        Me.TariffOption.ItemSpacingVertical = 2
        Me.TariffOption.Location = New System.Drawing.Point(108, 52)
        Me.TariffOption.Name = "opt_Tpv_QueTarifaAplicar"
        Me.TariffOption.Size = New System.Drawing.Size(210, 67)
        Me.TariffOption.TabIndex = 447
        Me.TariffOption.TextIndentation = 2
        '
        'OfferOption
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.OfferOption.Appearance = Appearance26
        Me.OfferOption.BackColor = System.Drawing.Color.Transparent
        Me.OfferOption.BloquearEdicion = False
        Me.OfferOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.OfferOption.CheckedIndex = 1
        Me.OfferOption.ItemAppearance = Appearance27
        ValueListItem22.DataValue = New Decimal(New Integer() {0, 0, 0, 0})
        ValueListItem22.DisplayText = "Sin Oferta"
        ValueListItem23.DataValue = New Decimal(New Integer() {1, 0, 0, 0})
        ValueListItem23.DisplayText = "Oferta de Precio o Descuento"
        ValueListItem24.DataValue = New Decimal(New Integer() {2, 0, 0, 0})
        ValueListItem24.DisplayText = "Oferta de Regalo"
        ValueListItem25.DataValue = New Decimal(New Integer() {3, 0, 0, 0})
        ValueListItem25.DisplayText = "Oferta de Segundas Unidades"
        ValueListItem26.DataValue = New Decimal(New Integer() {4, 0, 0, 0})
        ValueListItem26.DisplayText = "Oferta de Conjunto"
        Me.OfferOption.Items.Add(ValueListItem22)
        Me.OfferOption.Items.Add(ValueListItem23)
        Me.OfferOption.Items.Add(ValueListItem24)
        Me.OfferOption.Items.Add(ValueListItem25)
        Me.OfferOption.Items.Add(ValueListItem26)
        Me.OfferOption.ItemSpacingVertical = 1
        Me.OfferOption.Location = New System.Drawing.Point(94, 50)
        Me.OfferOption.Name = "opt_oferta_ini"
        Me.OfferOption.Size = New System.Drawing.Size(211, 81)
        Me.OfferOption.TabIndex = 448
        Me.OfferOption.Text = "Oferta de Precio o Descuento"
        '
        'DateEditor
        '
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColorDisabled = System.Drawing.Color.White
        Me.DateEditor.Appearance = Appearance28
        Me.DateEditor.DataFilter = ZFiltroGridFecha1
        Me.DateEditor.Location = New System.Drawing.Point(107, 70)
        Me.DateEditor.Name = "txt_fecha"
        Me.DateEditor.Size = New System.Drawing.Size(144, 27)
        Me.DateEditor.TabIndex = 449
        '
        'SerieEditor
        '
        Me.SerieEditor.Location = New System.Drawing.Point(56, 69)
        Me.SerieEditor.Name = "txt_serie"
        Me.SerieEditor.Size = New System.Drawing.Size(88, 27)
        Me.SerieEditor.TabIndex = 450
        '
        'Producto_Servicio
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Appearance29.FontData.SizeInPoints = 9.0!
        Me.Producto_Servicio.Appearance = Appearance29
        Me.Producto_Servicio.BackColor = System.Drawing.Color.Transparent
        Me.Producto_Servicio.BloquearEdicion = False
        Me.Producto_Servicio.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Producto_Servicio.ItemAppearance = Appearance30
        ValueListItem27.DataValue = 1
        ValueListItem27.DisplayText = "Producto"
        ValueListItem28.DataValue = 2
        ValueListItem28.DisplayText = "Servicio"
        ValueListItem29.DataValue = 3
        ValueListItem29.DisplayText = "Producto TicketBai"
        ValueListItem30.DataValue = 4
        ValueListItem30.DisplayText = "Servicio TicketBai"
        Me.Producto_Servicio.Items.Add(ValueListItem27)
        Me.Producto_Servicio.Items.Add(ValueListItem28)
        Me.Producto_Servicio.Items.Add(ValueListItem29)
        Me.Producto_Servicio.Items.Add(ValueListItem30)
        Me.Producto_Servicio.ItemSpacingHorizontal = 2
        Me.Producto_Servicio.ItemSpacingVertical = 2
        Me.Producto_Servicio.Location = New System.Drawing.Point(31, 51)
        Me.Producto_Servicio.Name = "Producto_Servicio"
        Me.Producto_Servicio.Size = New System.Drawing.Size(423, 80)
        Me.Producto_Servicio.TabIndex = 451
        '
        'GenderOption
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 9.0!
        Me.GenderOption.Appearance = Appearance31
        Me.GenderOption.BackColor = System.Drawing.Color.Transparent
        Me.GenderOption.BloquearEdicion = False
        Me.GenderOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GenderOption.ItemAppearance = Appearance32
        ValueListItem31.DataValue = 1
        ValueListItem31.DisplayText = "Hombre"
        ValueListItem32.DataValue = 2
        ValueListItem32.DisplayText = "Mujer"
        Me.GenderOption.Items.Add(ValueListItem31)
        Me.GenderOption.Items.Add(ValueListItem32)
        Me.GenderOption.ItemSpacingHorizontal = 2
        Me.GenderOption.ItemSpacingVertical = 2
        Me.GenderOption.Location = New System.Drawing.Point(94, 52)
        Me.GenderOption.Name = "opt_Hombre_Mujer"
        Me.GenderOption.Size = New System.Drawing.Size(76, 32)
        Me.GenderOption.TabIndex = 452
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TitleLabel)
        Me.Panel1.Controls.Add(Me.SerieEditor)
        Me.Panel1.Controls.Add(Me.DecimalEditor)
        Me.Panel1.Controls.Add(Me.SearchButton)
        Me.Panel1.Controls.Add(Me.ColorPicker)
        Me.Panel1.Controls.Add(Me.SearchLabel)
        Me.Panel1.Controls.Add(Me.StringEditor)
        Me.Panel1.Controls.Add(Me.AssociationOption)
        Me.Panel1.Controls.Add(Me.GreenPointOption)
        Me.Panel1.Controls.Add(Me.GenderOption)
        Me.Panel1.Controls.Add(Me.RoundingOption)
        Me.Panel1.Controls.Add(Me.Producto_Servicio)
        Me.Panel1.Controls.Add(Me.DateEditor)
        Me.Panel1.Controls.Add(Me.CodeEditor)
        Me.Panel1.Controls.Add(Me.OfferOption)
        Me.Panel1.Controls.Add(Me.MandatoryOption)
        Me.Panel1.Controls.Add(Me.InvoiceOption)
        Me.Panel1.Controls.Add(Me.BooleanEditor)
        Me.Panel1.Controls.Add(Me.DocumentOption)
        Me.Panel1.Controls.Add(Me.TariffOption)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(487, 140)
        Me.Panel1.TabIndex = 453
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance33
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(183, 7)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance33
        Me.KeyboardButton.Size = New System.Drawing.Size(129, 40)
        Me.KeyboardButton.TabIndex = 29
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MassColumnsEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.ClientSize = New System.Drawing.Size(499, 208)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormModMasiva_Columnas"
        Me.ShowInTaskbar = False
        Me.Text = "CAMBIAR TODOS LOS ARTÍCULOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.DecimalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StringEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MandatoryOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssociationOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenPointOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoundingOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfferOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerieEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Producto_Servicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenderOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DecimalEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ColorPicker As CapaUtil.TellaNoEditorColor
    Friend WithEvents StringEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BooleanEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents SearchLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents MandatoryOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents AssociationOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents GreenPointOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents RoundingOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents InvoiceOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents DocumentOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents TariffOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents OfferOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents SerieEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Producto_Servicio As CapaUtil.TellaNoEditorOption
    Friend WithEvents GenderOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
