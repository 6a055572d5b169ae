<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MigrationForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SendingLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecoverButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CountersCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ParametersGroup = New System.Windows.Forms.GroupBox()
        Me.ApplicationLabel = New System.Windows.Forms.Label()
        Me.AdvancedGroup = New System.Windows.Forms.GroupBox()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BasesButton = New CapaUtil.TellaNoBotonClick()
        Me.AdvancedOptionsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.BrandOption = New CapaUtil.TellaNoEditorOption()
        Me.HospitalityOption = New CapaUtil.TellaNoEditorOption()
        Me.BusinessTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.PointsCheck = New CapaUtil.TellaNoEditorCheck()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.MinMaxStockCheck = New CapaUtil.TellaNoEditorCheck()
        Me.AlternateCodesCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RatesGroup = New System.Windows.Forms.GroupBox()
        Me.VatCheck5 = New CapaUtil.TellaNoEditorCheck()
        Me.VatCheck4 = New CapaUtil.TellaNoEditorCheck()
        Me.VatCheck3 = New CapaUtil.TellaNoEditorCheck()
        Me.VatCheck2 = New CapaUtil.TellaNoEditorCheck()
        Me.VatCheck1 = New CapaUtil.TellaNoEditorCheck()
        Me.CopyPrice5Check = New CapaUtil.TellaNoEditorCheck()
        Me.CopyPrice4Check = New CapaUtil.TellaNoEditorCheck()
        Me.CopyPrice3Check = New CapaUtil.TellaNoEditorCheck()
        Me.CopyPrice2Check = New CapaUtil.TellaNoEditorCheck()
        Me.CopyPrice1Check = New CapaUtil.TellaNoEditorCheck()
        Me.AveragePriceOption = New CapaUtil.TellaNoEditorOption()
        Me.StockCheck = New CapaUtil.TellaNoEditorCheck()
        Me.AgreedPriceOption = New CapaUtil.TellaNoEditorOption()
        Me.ClientsOption = New CapaUtil.TellaNoEditorOption()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ParametersGroup.SuspendLayout()
        Me.AdvancedGroup.SuspendLayout()
        CType(Me.BrandOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HospitalityOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        Me.RatesGroup.SuspendLayout()
        CType(Me.AveragePriceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgreedPriceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.RecoverButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.SendingLabel)
        Me.PanelPie.Location = New System.Drawing.Point(0, 420)
        Me.PanelPie.Size = New System.Drawing.Size(757, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(757, 489)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'SendingLabel
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor3DBase = System.Drawing.Color.Red
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.SendingLabel.Appearance = Appearance1
        Me.SendingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.SendingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SendingLabel.Location = New System.Drawing.Point(23, 13)
        Me.SendingLabel.Name = "lbl_envio"
        Me.SendingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendingLabel.Size = New System.Drawing.Size(706, 40)
        Me.SendingLabel.TabIndex = 65
        Me.SendingLabel.Text = "PROCESANDO ENVIO . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(23, 13)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(155, 40)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RecoverButton
        '
        Me.RecoverButton.Appearance = Appearance3
        Me.RecoverButton.BackColor = System.Drawing.Color.Transparent
        Me.RecoverButton.ConHover = True
        Me.RecoverButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecoverButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecoverButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.RecoverButton.Image = Nothing
        Me.RecoverButton.Location = New System.Drawing.Point(574, 13)
        Me.RecoverButton.Name = "btn_recuperar"
        Me.RecoverButton.PressedAppearance = Appearance3
        Me.RecoverButton.Size = New System.Drawing.Size(155, 40)
        Me.RecoverButton.TabIndex = 6
        Me.RecoverButton.Text = "RECUPERAR"
        Me.RecoverButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecoverButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance4
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(306, 13)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance4
        Me.HelpButton.Size = New System.Drawing.Size(155, 40)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'CountersCheck
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.CountersCheck.Appearance = Appearance5
        Me.CountersCheck.BackColor = System.Drawing.Color.Transparent
        Me.CountersCheck.BitArray = 1
        Me.CountersCheck.BitAsociado = 0
        Me.CountersCheck.BloquearEdicion = False
        Me.CountersCheck.Checked = True
        Me.CountersCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CountersCheck.Location = New System.Drawing.Point(7, 15)
        Me.CountersCheck.Name = "chk_contadores"
        Me.CountersCheck.Size = New System.Drawing.Size(306, 24)
        Me.CountersCheck.TabIndex = 66
        Me.CountersCheck.Text = "Poner contadores de Tickets y Facturas a 0"
        '
        'ParametersGroup
        '
        Me.ParametersGroup.Controls.Add(Me.ApplicationLabel)
        Me.ParametersGroup.Controls.Add(Me.AdvancedGroup)
        Me.ParametersGroup.Controls.Add(Me.AdvancedOptionsCheck)
        Me.ParametersGroup.Controls.Add(Me.BrandOption)
        Me.ParametersGroup.Controls.Add(Me.HospitalityOption)
        Me.ParametersGroup.Controls.Add(Me.BusinessTypeOption)
        Me.ParametersGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParametersGroup.Location = New System.Drawing.Point(11, 6)
        Me.ParametersGroup.Name = "gp_parametros"
        Me.ParametersGroup.Size = New System.Drawing.Size(725, 126)
        Me.ParametersGroup.TabIndex = 67
        Me.ParametersGroup.TabStop = False
        Me.ParametersGroup.Text = "Parámetros de Importación"
        '
        'ApplicationLabel
        '
        Me.ApplicationLabel.AutoSize = True
        Me.ApplicationLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ApplicationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ApplicationLabel.Location = New System.Drawing.Point(12, 20)
        Me.ApplicationLabel.Name = "LabelAplicacion"
        Me.ApplicationLabel.Size = New System.Drawing.Size(168, 17)
        Me.ApplicationLabel.TabIndex = 79
        Me.ApplicationLabel.Text = "Panaderías y Pastelerías"
        '
        'AdvancedGroup
        '
        Me.AdvancedGroup.Controls.Add(Me.PathLabel)
        Me.AdvancedGroup.Controls.Add(Me.Label2)
        Me.AdvancedGroup.Controls.Add(Me.BasesButton)
        Me.AdvancedGroup.Location = New System.Drawing.Point(373, 51)
        Me.AdvancedGroup.Name = "gp_avant"
        Me.AdvancedGroup.Size = New System.Drawing.Size(346, 63)
        Me.AdvancedGroup.TabIndex = 76
        Me.AdvancedGroup.TabStop = False
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Location = New System.Drawing.Point(9, 33)
        Me.PathLabel.Name = "LabelRuta"
        Me.PathLabel.Size = New System.Drawing.Size(278, 23)
        Me.PathLabel.TabIndex = 80
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(6, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Ruta de la Aplicación"
        '
        'BasesButton
        '
        Me.BasesButton.BackColor = System.Drawing.Color.Transparent
        Me.BasesButton.CausesValidation = False
        Me.BasesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasesButton.Location = New System.Drawing.Point(293, 32)
        Me.BasesButton.Name = "btn_bases"
        Me.BasesButton.Size = New System.Drawing.Size(47, 24)
        Me.BasesButton.TabIndex = 69
        Me.BasesButton.TabStop = False
        Me.BasesButton.Text = "..."
        Me.BasesButton.UseVisualStyleBackColor = False
        '
        'AdvancedOptionsCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Me.AdvancedOptionsCheck.Appearance = Appearance6
        Me.AdvancedOptionsCheck.BackColor = System.Drawing.Color.Transparent
        Me.AdvancedOptionsCheck.BitAsociado = 0
        Me.AdvancedOptionsCheck.BloquearEdicion = False
        Me.AdvancedOptionsCheck.Location = New System.Drawing.Point(373, 16)
        Me.AdvancedOptionsCheck.Name = "chk_opavan"
        Me.AdvancedOptionsCheck.Size = New System.Drawing.Size(155, 24)
        Me.AdvancedOptionsCheck.TabIndex = 75
        Me.AdvancedOptionsCheck.Text = "Opciones Avanzadas"
        '
        'BrandOption
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.BrandOption.Appearance = Appearance7
        Me.BrandOption.BackColor = System.Drawing.Color.Transparent
        Me.BrandOption.BloquearEdicion = False
        Me.BrandOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.BrandOption.CheckedIndex = 0
        Me.BrandOption.ItemAppearance = Appearance8
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "RENVEREL"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "LORBERIA"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "MIRETO"
        Me.BrandOption.Items.Add(ValueListItem1)
        Me.BrandOption.Items.Add(ValueListItem2)
        Me.BrandOption.Items.Add(ValueListItem3)
        Me.BrandOption.ItemSpacingVertical = 10
        Me.BrandOption.Location = New System.Drawing.Point(12, 39)
        Me.BrandOption.Name = "marca"
        Me.BrandOption.Size = New System.Drawing.Size(54, 73)
        Me.BrandOption.TabIndex = 72
        Me.BrandOption.Text = "RENVEREL"
        '
        'HospitalityOption
        '
        Appearance9.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Me.HospitalityOption.Appearance = Appearance9
        Me.HospitalityOption.BackColor = System.Drawing.Color.Transparent
        Me.HospitalityOption.BloquearEdicion = False
        Me.HospitalityOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.HospitalityOption.CheckedIndex = 0
        Me.HospitalityOption.ItemAppearance = Appearance10
        ValueListItem4.DataValue = CType(0, Short)
        ValueListItem4.DisplayText = "Hostelería"
        ValueListItem5.DataValue = CType(1, Short)
        ValueListItem5.DisplayText = "Servicio a Domicilio"
        ValueListItem6.DataValue = CType(2, Short)
        ValueListItem6.DisplayText = "Pubs y Discotecas"
        Me.HospitalityOption.Items.Add(ValueListItem4)
        Me.HospitalityOption.Items.Add(ValueListItem5)
        Me.HospitalityOption.Items.Add(ValueListItem6)
        Me.HospitalityOption.ItemSpacingHorizontal = 5
        Me.HospitalityOption.ItemSpacingVertical = 10
        Me.HospitalityOption.Location = New System.Drawing.Point(84, 39)
        Me.HospitalityOption.Name = "opt_hos"
        Me.HospitalityOption.Size = New System.Drawing.Size(283, 73)
        Me.HospitalityOption.TabIndex = 73
        Me.HospitalityOption.Text = "Hostelería"
        '
        'BusinessTypeOption
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.BusinessTypeOption.Appearance = Appearance11
        Me.BusinessTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.BusinessTypeOption.BloquearEdicion = False
        Me.BusinessTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.BusinessTypeOption.ItemAppearance = Appearance12
        ValueListItem7.DataValue = CType(4, Short)
        ValueListItem7.DisplayText = "Comercio Con Facturación"
        ValueListItem8.DataValue = CType(3, Short)
        ValueListItem8.DisplayText = "Comercio"
        Me.BusinessTypeOption.Items.Add(ValueListItem7)
        Me.BusinessTypeOption.Items.Add(ValueListItem8)
        Me.BusinessTypeOption.ItemSpacingHorizontal = 5
        Me.BusinessTypeOption.ItemSpacingVertical = 10
        Me.BusinessTypeOption.Location = New System.Drawing.Point(84, 40)
        Me.BusinessTypeOption.Name = "opt_tdf"
        Me.BusinessTypeOption.Size = New System.Drawing.Size(283, 72)
        Me.BusinessTypeOption.TabIndex = 78
        '
        'PointsCheck
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.PointsCheck.Appearance = Appearance13
        Me.PointsCheck.BackColor = System.Drawing.Color.Transparent
        Me.PointsCheck.BitAsociado = 0
        Me.PointsCheck.BloquearEdicion = False
        Me.PointsCheck.Location = New System.Drawing.Point(7, 40)
        Me.PointsCheck.Name = "chk_puntos"
        Me.PointsCheck.Size = New System.Drawing.Size(270, 24)
        Me.PointsCheck.TabIndex = 73
        Me.PointsCheck.Text = "Importar Puntos de Clientes"
        Me.PointsCheck.Visible = False
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.MinMaxStockCheck)
        Me.OptionsGroup.Controls.Add(Me.AlternateCodesCheck)
        Me.OptionsGroup.Controls.Add(Me.RatesGroup)
        Me.OptionsGroup.Controls.Add(Me.AveragePriceOption)
        Me.OptionsGroup.Controls.Add(Me.StockCheck)
        Me.OptionsGroup.Controls.Add(Me.PointsCheck)
        Me.OptionsGroup.Controls.Add(Me.CountersCheck)
        Me.OptionsGroup.Controls.Add(Me.AgreedPriceOption)
        Me.OptionsGroup.Controls.Add(Me.ClientsOption)
        Me.OptionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(11, 138)
        Me.OptionsGroup.Name = "gp_opciones"
        Me.OptionsGroup.Size = New System.Drawing.Size(725, 261)
        Me.OptionsGroup.TabIndex = 69
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Opciones"
        '
        'MinMaxStockCheck
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.MinMaxStockCheck.Appearance = Appearance14
        Me.MinMaxStockCheck.BackColor = System.Drawing.Color.Transparent
        Me.MinMaxStockCheck.BitAsociado = 0
        Me.MinMaxStockCheck.BloquearEdicion = False
        Me.MinMaxStockCheck.Location = New System.Drawing.Point(319, 82)
        Me.MinMaxStockCheck.Name = "chk_StockMinimoYMaximo"
        Me.MinMaxStockCheck.Size = New System.Drawing.Size(376, 24)
        Me.MinMaxStockCheck.TabIndex = 84
        Me.MinMaxStockCheck.Text = "Importar Stock Mínimo y Máximo"
        '
        'AlternateCodesCheck
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Arial"
        Appearance15.FontData.SizeInPoints = 9.0!
        Me.AlternateCodesCheck.Appearance = Appearance15
        Me.AlternateCodesCheck.BackColor = System.Drawing.Color.Transparent
        Me.AlternateCodesCheck.BitAsociado = 0
        Me.AlternateCodesCheck.BloquearEdicion = False
        Me.AlternateCodesCheck.Location = New System.Drawing.Point(7, 64)
        Me.AlternateCodesCheck.Name = "chkAlternativosTYC"
        Me.AlternateCodesCheck.Size = New System.Drawing.Size(306, 23)
        Me.AlternateCodesCheck.TabIndex = 83
        Me.AlternateCodesCheck.Text = "Importar Código Alternativo Talla y Color"
        Me.AlternateCodesCheck.Visible = False
        '
        'RatesGroup
        '
        Me.RatesGroup.Controls.Add(Me.VatCheck5)
        Me.RatesGroup.Controls.Add(Me.VatCheck4)
        Me.RatesGroup.Controls.Add(Me.VatCheck3)
        Me.RatesGroup.Controls.Add(Me.VatCheck2)
        Me.RatesGroup.Controls.Add(Me.VatCheck1)
        Me.RatesGroup.Controls.Add(Me.CopyPrice5Check)
        Me.RatesGroup.Controls.Add(Me.CopyPrice4Check)
        Me.RatesGroup.Controls.Add(Me.CopyPrice3Check)
        Me.RatesGroup.Controls.Add(Me.CopyPrice2Check)
        Me.RatesGroup.Controls.Add(Me.CopyPrice1Check)
        Me.RatesGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatesGroup.Location = New System.Drawing.Point(319, 116)
        Me.RatesGroup.Name = "gp_tarifas"
        Me.RatesGroup.Size = New System.Drawing.Size(376, 136)
        Me.RatesGroup.TabIndex = 82
        Me.RatesGroup.TabStop = False
        Me.RatesGroup.Text = "Tarifas"
        '
        'VatCheck5
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "False"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.VatCheck5.Appearance = Appearance16
        Me.VatCheck5.BackColor = System.Drawing.Color.Transparent
        Me.VatCheck5.BitAsociado = 0
        Me.VatCheck5.BloquearEdicion = False
        Me.VatCheck5.Location = New System.Drawing.Point(226, 108)
        Me.VatCheck5.Name = "chk_iva5"
        Me.VatCheck5.Size = New System.Drawing.Size(120, 24)
        Me.VatCheck5.TabIndex = 89
        Me.VatCheck5.Text = "Iva Incluido"
        '
        'VatCheck4
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "False"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Me.VatCheck4.Appearance = Appearance17
        Me.VatCheck4.BackColor = System.Drawing.Color.Transparent
        Me.VatCheck4.BitAsociado = 0
        Me.VatCheck4.BloquearEdicion = False
        Me.VatCheck4.Location = New System.Drawing.Point(226, 84)
        Me.VatCheck4.Name = "chk_iva4"
        Me.VatCheck4.Size = New System.Drawing.Size(120, 24)
        Me.VatCheck4.TabIndex = 88
        Me.VatCheck4.Text = "Iva Incluido"
        '
        'VatCheck3
        '
        Appearance18.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "False"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 9.0!
        Me.VatCheck3.Appearance = Appearance18
        Me.VatCheck3.BackColor = System.Drawing.Color.Transparent
        Me.VatCheck3.BitAsociado = 0
        Me.VatCheck3.BloquearEdicion = False
        Me.VatCheck3.Location = New System.Drawing.Point(226, 60)
        Me.VatCheck3.Name = "chk_iva3"
        Me.VatCheck3.Size = New System.Drawing.Size(120, 24)
        Me.VatCheck3.TabIndex = 87
        Me.VatCheck3.Text = "Iva Incluido"
        '
        'VatCheck2
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "False"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.VatCheck2.Appearance = Appearance19
        Me.VatCheck2.BackColor = System.Drawing.Color.Transparent
        Me.VatCheck2.BitAsociado = 0
        Me.VatCheck2.BloquearEdicion = False
        Me.VatCheck2.Location = New System.Drawing.Point(226, 36)
        Me.VatCheck2.Name = "chk_iva2"
        Me.VatCheck2.Size = New System.Drawing.Size(120, 24)
        Me.VatCheck2.TabIndex = 86
        Me.VatCheck2.Text = "Iva Incluido"
        '
        'VatCheck1
        '
        Appearance20.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "False"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Me.VatCheck1.Appearance = Appearance20
        Me.VatCheck1.BackColor = System.Drawing.Color.Transparent
        Me.VatCheck1.BitAsociado = 0
        Me.VatCheck1.BloquearEdicion = False
        Me.VatCheck1.Location = New System.Drawing.Point(226, 12)
        Me.VatCheck1.Name = "chk_iva1"
        Me.VatCheck1.Size = New System.Drawing.Size(120, 24)
        Me.VatCheck1.TabIndex = 85
        Me.VatCheck1.Text = "Iva Incluido"
        '
        'CopyPrice5Check
        '
        Appearance21.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance21.FontData.BoldAsString = "False"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Me.CopyPrice5Check.Appearance = Appearance21
        Me.CopyPrice5Check.BackColor = System.Drawing.Color.Transparent
        Me.CopyPrice5Check.BitAsociado = 0
        Me.CopyPrice5Check.BloquearEdicion = False
        Me.CopyPrice5Check.Location = New System.Drawing.Point(35, 108)
        Me.CopyPrice5Check.Name = "chk_p5t5"
        Me.CopyPrice5Check.Size = New System.Drawing.Size(175, 24)
        Me.CopyPrice5Check.TabIndex = 84
        Me.CopyPrice5Check.Text = "Copiar Precio 5 en Tarifa 5"
        '
        'CopyPrice4Check
        '
        Appearance22.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance22.FontData.BoldAsString = "False"
        Appearance22.FontData.Name = "Arial"
        Appearance22.FontData.SizeInPoints = 9.0!
        Me.CopyPrice4Check.Appearance = Appearance22
        Me.CopyPrice4Check.BackColor = System.Drawing.Color.Transparent
        Me.CopyPrice4Check.BitAsociado = 0
        Me.CopyPrice4Check.BloquearEdicion = False
        Me.CopyPrice4Check.Location = New System.Drawing.Point(35, 84)
        Me.CopyPrice4Check.Name = "chk_p4t4"
        Me.CopyPrice4Check.Size = New System.Drawing.Size(175, 24)
        Me.CopyPrice4Check.TabIndex = 83
        Me.CopyPrice4Check.Text = "Copiar Precio 4 en Tarifa 4 "
        '
        'CopyPrice3Check
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance23.FontData.BoldAsString = "False"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Me.CopyPrice3Check.Appearance = Appearance23
        Me.CopyPrice3Check.BackColor = System.Drawing.Color.Transparent
        Me.CopyPrice3Check.BitAsociado = 0
        Me.CopyPrice3Check.BloquearEdicion = False
        Me.CopyPrice3Check.Location = New System.Drawing.Point(35, 60)
        Me.CopyPrice3Check.Name = "chk_p3t3"
        Me.CopyPrice3Check.Size = New System.Drawing.Size(175, 24)
        Me.CopyPrice3Check.TabIndex = 82
        Me.CopyPrice3Check.Text = "Copiar Precio 3 en Tarifa 3"
        '
        'CopyPrice2Check
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "False"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.CopyPrice2Check.Appearance = Appearance24
        Me.CopyPrice2Check.BackColor = System.Drawing.Color.Transparent
        Me.CopyPrice2Check.BitAsociado = 0
        Me.CopyPrice2Check.BloquearEdicion = False
        Me.CopyPrice2Check.Location = New System.Drawing.Point(35, 36)
        Me.CopyPrice2Check.Name = "chk_p2t2"
        Me.CopyPrice2Check.Size = New System.Drawing.Size(175, 24)
        Me.CopyPrice2Check.TabIndex = 81
        Me.CopyPrice2Check.Text = "Copiar Precio 2 en Tarifa 2"
        '
        'CopyPrice1Check
        '
        Appearance25.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance25.FontData.BoldAsString = "False"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Me.CopyPrice1Check.Appearance = Appearance25
        Me.CopyPrice1Check.BackColor = System.Drawing.Color.Transparent
        Me.CopyPrice1Check.BitArray = 1
        Me.CopyPrice1Check.BitAsociado = 0
        Me.CopyPrice1Check.BloquearEdicion = False
        Me.CopyPrice1Check.Checked = True
        Me.CopyPrice1Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CopyPrice1Check.Location = New System.Drawing.Point(35, 12)
        Me.CopyPrice1Check.Name = "chk_p1t1"
        Me.CopyPrice1Check.Size = New System.Drawing.Size(175, 24)
        Me.CopyPrice1Check.TabIndex = 80
        Me.CopyPrice1Check.Text = "Copiar Precio 1 en Tarifa 1"
        '
        'AveragePriceOption
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.Name = "Arial"
        Me.AveragePriceOption.Appearance = Appearance26
        Me.AveragePriceOption.BackColor = System.Drawing.Color.Transparent
        Me.AveragePriceOption.BloquearEdicion = False
        Me.AveragePriceOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AveragePriceOption.CheckedIndex = 0
        Me.AveragePriceOption.ItemAppearance = Appearance27
        ValueListItem9.DataValue = CType(0, Short)
        ValueListItem9.DisplayText = "Precio Medio Compra como Precio Stock Inicial"
        ValueListItem10.DataValue = CType(1, Short)
        ValueListItem10.DisplayText = "Ultimo Precio Compra como Precio Stock Inicial"
        Me.AveragePriceOption.Items.Add(ValueListItem9)
        Me.AveragePriceOption.Items.Add(ValueListItem10)
        Me.AveragePriceOption.ItemSpacingVertical = 2
        Me.AveragePriceOption.Location = New System.Drawing.Point(348, 40)
        Me.AveragePriceOption.Name = "opt_pmc"
        Me.AveragePriceOption.Size = New System.Drawing.Size(347, 36)
        Me.AveragePriceOption.TabIndex = 76
        Me.AveragePriceOption.Text = "Precio Medio Compra como Precio Stock Inicial"
        '
        'StockCheck
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 9.0!
        Me.StockCheck.Appearance = Appearance28
        Me.StockCheck.BackColor = System.Drawing.Color.Transparent
        Me.StockCheck.BitAsociado = 0
        Me.StockCheck.BloquearEdicion = False
        Me.StockCheck.Location = New System.Drawing.Point(319, 15)
        Me.StockCheck.Name = "chk_stock"
        Me.StockCheck.Size = New System.Drawing.Size(376, 24)
        Me.StockCheck.TabIndex = 74
        Me.StockCheck.Text = "Importar Stock Actual como Stock Inicial"
        '
        'AgreedPriceOption
        '
        Appearance29.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.Name = "Arial"
        Me.AgreedPriceOption.Appearance = Appearance29
        Me.AgreedPriceOption.BackColor = System.Drawing.Color.Transparent
        Me.AgreedPriceOption.BloquearEdicion = False
        Me.AgreedPriceOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.AgreedPriceOption.CheckedIndex = 0
        Me.AgreedPriceOption.ItemAppearance = Appearance30
        ValueListItem11.DataValue = CType(0, Short)
        ValueListItem11.DisplayText = "Importar Precio Pactado Artículos Con Iva"
        ValueListItem12.DataValue = CType(1, Short)
        ValueListItem12.DisplayText = "Importar Precio Pactado Artículos Sin Iva"
        Me.AgreedPriceOption.Items.Add(ValueListItem11)
        Me.AgreedPriceOption.Items.Add(ValueListItem12)
        Me.AgreedPriceOption.ItemSpacingVertical = 2
        Me.AgreedPriceOption.Location = New System.Drawing.Point(11, 103)
        Me.AgreedPriceOption.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.AgreedPriceOption.Name = "opt_preciopactado"
        Me.AgreedPriceOption.Size = New System.Drawing.Size(266, 36)
        Me.AgreedPriceOption.TabIndex = 79
        Me.AgreedPriceOption.Text = "Importar Precio Pactado Artículos Con Iva"
        '
        'ClientsOption
        '
        Appearance31.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance31.FontData.Name = "Arial"
        Me.ClientsOption.Appearance = Appearance31
        Me.ClientsOption.BackColor = System.Drawing.Color.Transparent
        Me.ClientsOption.BloquearEdicion = False
        Me.ClientsOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClientsOption.CheckedIndex = 0
        Appearance32.FontData.BoldAsString = "True"
        Me.ClientsOption.ItemAppearance = Appearance32
        ValueListItem13.DataValue = CType(0, Short)
        ValueListItem13.DisplayText = "Clientes Facturación"
        ValueListItem14.DataValue = CType(1, Short)
        ValueListItem14.DisplayText = "Clientes Servicio a Domicilio"
        ValueListItem15.DataValue = CType(2, Short)
        ValueListItem15.DisplayText = "Clientes Facturación Y Servcio a Domicilio"
        Me.ClientsOption.Items.Add(ValueListItem13)
        Me.ClientsOption.Items.Add(ValueListItem14)
        Me.ClientsOption.Items.Add(ValueListItem15)
        Me.ClientsOption.ItemSpacingVertical = 2
        Me.ClientsOption.Location = New System.Drawing.Point(11, 104)
        Me.ClientsOption.Name = "tellano_clientes"
        Me.ClientsOption.Size = New System.Drawing.Size(282, 59)
        Me.ClientsOption.TabIndex = 78
        Me.ClientsOption.Text = "Clientes Facturación"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ParametersGroup)
        Me.Panel1.Controls.Add(Me.OptionsGroup)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(746, 409)
        Me.Panel1.TabIndex = 70
        '
        'MigrationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 489)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormMigracion"
        Me.ShowInTaskbar = False
        Me.Text = "MIGRACIÓN DE DATOS DE TPV CLASSIC A RENVEREL-NET"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ParametersGroup.ResumeLayout(False)
        Me.ParametersGroup.PerformLayout()
        Me.AdvancedGroup.ResumeLayout(False)
        Me.AdvancedGroup.PerformLayout()
        CType(Me.BrandOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HospitalityOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        Me.RatesGroup.ResumeLayout(False)
        CType(Me.AveragePriceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgreedPriceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RecoverButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SendingLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents CountersCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ParametersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BasesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PointsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BrandOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StockCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AdvancedOptionsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HospitalityOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents AveragePriceOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ClientsOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents AdvancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AgreedPriceOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents RatesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CopyPrice5Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CopyPrice4Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CopyPrice3Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CopyPrice2Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CopyPrice1Check As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheck5 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheck4 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheck3 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheck2 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents VatCheck1 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents AlternateCodesCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents MinMaxStockCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents BusinessTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents ApplicationLabel As Label
    Friend WithEvents PathLabel As Label
    Friend WithEvents Panel1 As Panel
End Class
