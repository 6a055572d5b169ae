<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerSearchForm2
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'IMPORTANTE: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SearchTextLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ActionsMessagePanel = New System.Windows.Forms.Panel()
        Me.SearchByPhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchByNameButton = New CapaUtil.TellaNoBotonClick()
        Me.CustomerGrid = New CapaUtil.TellaNoGrid()
        Me.ScrollButtonPanel = New System.Windows.Forms.Panel()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DetailsPanel = New System.Windows.Forms.Panel()
        Me.PostalCodeValueLabel = New System.Windows.Forms.Label()
        Me.PostalCodeLabel = New System.Windows.Forms.Label()
        Me.MobilePhoneValueLabel = New System.Windows.Forms.Label()
        Me.MobilePhoneLabel = New System.Windows.Forms.Label()
        Me.LandlinePhoneValueLabel = New System.Windows.Forms.Label()
        Me.LandlinePhoneLabel = New System.Windows.Forms.Label()
        Me.PopulationValueLabel = New System.Windows.Forms.Label()
        Me.PopulationLabel = New System.Windows.Forms.Label()
        Me.AddressValueLabel = New System.Windows.Forms.Label()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.CountryValueLabel = New System.Windows.Forms.Label()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.TradeNameLabel = New System.Windows.Forms.Label()
        Me.TradeNameCaptionLabel = New System.Windows.Forms.Label()
        Me.TradeNameValueLabel = New System.Windows.Forms.Label()
        Me.CodeValueLabel = New System.Windows.Forms.Label()
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil()
        Me.SearchButtonsPanel = New System.Windows.Forms.Panel()
        Me.SearchButtonsHeaderPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScrollButtonPanel.SuspendLayout()
        Me.DetailsPanel.SuspendLayout()
        Me.SearchButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.SearchButtonsPanel)
        Me.PanelPpal.Controls.Add(Me.DetailsPanel)
        Me.PanelPpal.Controls.Add(Me.ScrollButtonPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Controls.Add(Me.CustomerGrid)
        Me.PanelPpal.Controls.Add(Me.ActionPanel)
        Me.PanelPpal.Controls.Add(Me.SearchTextBox)
        Me.PanelPpal.Controls.Add(Me.SearchTextLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 722)
        '
        'SearchTextLabel
        '
        Me.SearchTextLabel.BackColor = System.Drawing.Color.White
        Me.SearchTextLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextLabel.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextLabel.Location = New System.Drawing.Point(3, 439)
        Me.SearchTextLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SearchTextLabel.Name = "Label2"
        Me.SearchTextLabel.Size = New System.Drawing.Size(246, 25)
        Me.SearchTextLabel.TabIndex = 22
        Me.SearchTextLabel.Text = "TEXTO A BUSCAR"
        Me.SearchTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchTextBox
        '
        Me.SearchTextBox.BackColor = System.Drawing.Color.Black
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTextBox.ForeColor = System.Drawing.Color.White
        Me.SearchTextBox.Location = New System.Drawing.Point(256, 439)
        Me.SearchTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchTextBox.Name = "Texto"
        Me.SearchTextBox.Size = New System.Drawing.Size(539, 25)
        Me.SearchTextBox.TabIndex = 23
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.ExitButton)
        Me.ActionPanel.Controls.Add(Me.AcceptButton)
        Me.ActionPanel.Controls.Add(Me.ActionsMessagePanel)
        Me.ActionPanel.Location = New System.Drawing.Point(801, 515)
        Me.ActionPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ActionPanel.Name = "Panel1"
        Me.ActionPanel.Size = New System.Drawing.Size(211, 207)
        Me.ActionPanel.TabIndex = 24
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cerrar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(13, 124)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.Size = New System.Drawing.Size(183, 50)
        Me.ExitButton.TabIndex = 73
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(13, 30)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.Size = New System.Drawing.Size(183, 50)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActionsMessagePanel
        '
        Me.ActionsMessagePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionsMessagePanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionsMessagePanel.ForeColor = System.Drawing.Color.Red
        Me.ActionsMessagePanel.Location = New System.Drawing.Point(6, 57)
        Me.ActionsMessagePanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ActionsMessagePanel.Name = "Panel4"
        Me.ActionsMessagePanel.Size = New System.Drawing.Size(207, 0)
        Me.ActionsMessagePanel.TabIndex = 63
        '
        'SearchByPhoneButton
        '
        Me.SearchByPhoneButton.CausesValidation = False
        Me.SearchByPhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SearchByPhoneButton.Location = New System.Drawing.Point(13, 122)
        Me.SearchByPhoneButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchByPhoneButton.Name = "BtnBuscarPorTelefono"
        Me.SearchByPhoneButton.Size = New System.Drawing.Size(183, 50)
        Me.SearchByPhoneButton.TabIndex = 67
        Me.SearchByPhoneButton.TabStop = False
        Me.SearchByPhoneButton.Text = "Buscar por Teléfono"
        Me.SearchByPhoneButton.UseVisualStyleBackColor = True
        '
        'SearchByNameButton
        '
        Me.SearchByNameButton.CausesValidation = False
        Me.SearchByNameButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SearchByNameButton.Location = New System.Drawing.Point(10, 31)
        Me.SearchByNameButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchByNameButton.Name = "BtnBuscarPorNombre"
        Me.SearchByNameButton.Size = New System.Drawing.Size(183, 53)
        Me.SearchByNameButton.TabIndex = 64
        Me.SearchByNameButton.TabStop = False
        Me.SearchByNameButton.Text = "Buscar por Apellido"
        Me.SearchByNameButton.UseVisualStyleBackColor = True
        '
        'CustomerGrid
        '
        Me.CustomerGrid.ArribaAbajo = False
        Me.CustomerGrid.AsignarLayoutEdicion = False
        Me.CustomerGrid.AsignarLayoutLectura = True
        Me.CustomerGrid.BloquearEdicion = False
        '
        'CustomerGrid.DisplayLayout
        '
        Me.CustomerGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance17.BackColor = System.Drawing.Color.Lavender
        Appearance17.BackColor2 = System.Drawing.Color.SlateGray
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 9.0!
        Appearance17.ForeColor = System.Drawing.Color.Black
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CustomerGrid.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.CustomerGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CustomerGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.ForeColor = System.Drawing.Color.Black
        Me.CustomerGrid.DisplayLayout.Override.RowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.Lavender
        Me.CustomerGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance20
        Me.CustomerGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance21.BackColor = System.Drawing.Color.SlateGray
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 9.0!
        Appearance21.ForeColor = System.Drawing.Color.White
        Me.CustomerGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance21
        Me.CustomerGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerGrid.Location = New System.Drawing.Point(4, 5)
        Me.CustomerGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.CustomerGrid.Name = "GridClientes"
        Me.CustomerGrid.Size = New System.Drawing.Size(945, 294)
        Me.CustomerGrid.TabIndex = 25
        '
        'ScrollButtonPanel
        '
        Me.ScrollButtonPanel.BackColor = System.Drawing.Color.White
        Me.ScrollButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollButtonPanel.Controls.Add(Me.ScrollDownButton)
        Me.ScrollButtonPanel.Controls.Add(Me.ScrollUpButton)
        Me.ScrollButtonPanel.Location = New System.Drawing.Point(953, 5)
        Me.ScrollButtonPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ScrollButtonPanel.Name = "Panel2"
        Me.ScrollButtonPanel.Size = New System.Drawing.Size(55, 294)
        Me.ScrollButtonPanel.TabIndex = 42
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(5, 243)
        Me.ScrollDownButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScrollDownButton.Name = "Button2"
        Me.ScrollDownButton.Size = New System.Drawing.Size(45, 45)
        Me.ScrollDownButton.TabIndex = 66
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(5, 4)
        Me.ScrollUpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScrollUpButton.Name = "Button1"
        Me.ScrollUpButton.Size = New System.Drawing.Size(45, 45)
        Me.ScrollUpButton.TabIndex = 65
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.White
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.PostalCodeValueLabel)
        Me.DetailsPanel.Controls.Add(Me.PostalCodeLabel)
        Me.DetailsPanel.Controls.Add(Me.MobilePhoneValueLabel)
        Me.DetailsPanel.Controls.Add(Me.MobilePhoneLabel)
        Me.DetailsPanel.Controls.Add(Me.LandlinePhoneValueLabel)
        Me.DetailsPanel.Controls.Add(Me.LandlinePhoneLabel)
        Me.DetailsPanel.Controls.Add(Me.PopulationValueLabel)
        Me.DetailsPanel.Controls.Add(Me.PopulationLabel)
        Me.DetailsPanel.Controls.Add(Me.AddressValueLabel)
        Me.DetailsPanel.Controls.Add(Me.AddressLabel)
        Me.DetailsPanel.Controls.Add(Me.CountryValueLabel)
        Me.DetailsPanel.Controls.Add(Me.CountryLabel)
        Me.DetailsPanel.Controls.Add(Me.TradeNameLabel)
        Me.DetailsPanel.Controls.Add(Me.TradeNameCaptionLabel)
        Me.DetailsPanel.Controls.Add(Me.TradeNameValueLabel)
        Me.DetailsPanel.Controls.Add(Me.CodeValueLabel)
        Me.DetailsPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsPanel.Location = New System.Drawing.Point(4, 302)
        Me.DetailsPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.DetailsPanel.Name = "Panel3"
        Me.DetailsPanel.Size = New System.Drawing.Size(791, 132)
        Me.DetailsPanel.TabIndex = 43
        '
        'PostalCodeValueLabel
        '
        Me.PostalCodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PostalCodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCodeValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeValueLabel.Location = New System.Drawing.Point(85, 38)
        Me.PostalCodeValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PostalCodeValueLabel.Name = "Lbl4"
        Me.PostalCodeValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.PostalCodeValueLabel.TabIndex = 17
        Me.PostalCodeValueLabel.Text = "999999"
        Me.PostalCodeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PostalCodeLabel
        '
        Me.PostalCodeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeLabel.Location = New System.Drawing.Point(6, 40)
        Me.PostalCodeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PostalCodeLabel.Name = "Label20"
        Me.PostalCodeLabel.Size = New System.Drawing.Size(77, 23)
        Me.PostalCodeLabel.TabIndex = 16
        Me.PostalCodeLabel.Text = "C.P."
        '
        'MobilePhoneValueLabel
        '
        Me.MobilePhoneValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MobilePhoneValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobilePhoneValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneValueLabel.Location = New System.Drawing.Point(85, 95)
        Me.MobilePhoneValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MobilePhoneValueLabel.Name = "Lbl3"
        Me.MobilePhoneValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.MobilePhoneValueLabel.TabIndex = 15
        Me.MobilePhoneValueLabel.Text = "999999"
        Me.MobilePhoneValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MobilePhoneLabel
        '
        Me.MobilePhoneLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneLabel.Location = New System.Drawing.Point(7, 98)
        Me.MobilePhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MobilePhoneLabel.Name = "Label18"
        Me.MobilePhoneLabel.Size = New System.Drawing.Size(77, 23)
        Me.MobilePhoneLabel.TabIndex = 14
        Me.MobilePhoneLabel.Text = "Tel. Móvil"
        '
        'LandlinePhoneValueLabel
        '
        Me.LandlinePhoneValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LandlinePhoneValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LandlinePhoneValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneValueLabel.Location = New System.Drawing.Point(85, 67)
        Me.LandlinePhoneValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LandlinePhoneValueLabel.Name = "Lbl2"
        Me.LandlinePhoneValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.LandlinePhoneValueLabel.TabIndex = 13
        Me.LandlinePhoneValueLabel.Text = "999999"
        Me.LandlinePhoneValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LandlinePhoneLabel
        '
        Me.LandlinePhoneLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneLabel.Location = New System.Drawing.Point(6, 69)
        Me.LandlinePhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LandlinePhoneLabel.Name = "Label16"
        Me.LandlinePhoneLabel.Size = New System.Drawing.Size(77, 23)
        Me.LandlinePhoneLabel.TabIndex = 12
        Me.LandlinePhoneLabel.Text = "Tel. Fijo"
        '
        'PopulationValueLabel
        '
        Me.PopulationValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PopulationValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PopulationValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationValueLabel.Location = New System.Drawing.Point(346, 66)
        Me.PopulationValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PopulationValueLabel.Name = "Lbl10"
        Me.PopulationValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.PopulationValueLabel.TabIndex = 11
        Me.PopulationValueLabel.Text = "999999"
        Me.PopulationValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PopulationValueLabel.UseMnemonic = False
        '
        'PopulationLabel
        '
        Me.PopulationLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationLabel.Location = New System.Drawing.Point(211, 68)
        Me.PopulationLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PopulationLabel.Name = "Label14"
        Me.PopulationLabel.Size = New System.Drawing.Size(126, 23)
        Me.PopulationLabel.TabIndex = 10
        Me.PopulationLabel.Text = "Población"
        '
        'AddressValueLabel
        '
        Me.AddressValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AddressValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressValueLabel.Location = New System.Drawing.Point(346, 38)
        Me.AddressValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddressValueLabel.Name = "Lbl9"
        Me.AddressValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.AddressValueLabel.TabIndex = 9
        Me.AddressValueLabel.Text = "999999"
        Me.AddressValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddressValueLabel.UseMnemonic = False
        '
        'AddressLabel
        '
        Me.AddressLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(211, 41)
        Me.AddressLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddressLabel.Name = "Label12"
        Me.AddressLabel.Size = New System.Drawing.Size(126, 23)
        Me.AddressLabel.TabIndex = 8
        Me.AddressLabel.Text = "Dirección"
        '
        'CountryValueLabel
        '
        Me.CountryValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CountryValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryValueLabel.Location = New System.Drawing.Point(346, 95)
        Me.CountryValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CountryValueLabel.Name = "Lbl7"
        Me.CountryValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.CountryValueLabel.TabIndex = 5
        Me.CountryValueLabel.Text = "999999"
        Me.CountryValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CountryValueLabel.UseMnemonic = False
        '
        'CountryLabel
        '
        Me.CountryLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Location = New System.Drawing.Point(211, 97)
        Me.CountryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CountryLabel.Name = "Label8"
        Me.CountryLabel.Size = New System.Drawing.Size(126, 23)
        Me.CountryLabel.TabIndex = 4
        Me.CountryLabel.Text = "País"
        '
        'TradeNameLabel
        '
        Me.TradeNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TradeNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TradeNameLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameLabel.Location = New System.Drawing.Point(346, 9)
        Me.TradeNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TradeNameLabel.Name = "Lbl6"
        Me.TradeNameLabel.Size = New System.Drawing.Size(437, 22)
        Me.TradeNameLabel.TabIndex = 3
        Me.TradeNameLabel.Text = "999999"
        Me.TradeNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TradeNameLabel.UseMnemonic = False
        '
        'TradeNameCaptionLabel
        '
        Me.TradeNameCaptionLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameCaptionLabel.Location = New System.Drawing.Point(211, 12)
        Me.TradeNameCaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TradeNameCaptionLabel.Name = "Label6"
        Me.TradeNameCaptionLabel.Size = New System.Drawing.Size(126, 23)
        Me.TradeNameCaptionLabel.TabIndex = 2
        Me.TradeNameCaptionLabel.Text = "Nombre Comercial"
        '
        'TradeNameValueLabel
        '
        Me.TradeNameValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TradeNameValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TradeNameValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameValueLabel.Location = New System.Drawing.Point(85, 10)
        Me.TradeNameValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TradeNameValueLabel.Name = "Lbl1"
        Me.TradeNameValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.TradeNameValueLabel.TabIndex = 1
        Me.TradeNameValueLabel.Text = "999999"
        Me.TradeNameValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeValueLabel
        '
        Me.CodeValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeValueLabel.Location = New System.Drawing.Point(7, 12)
        Me.CodeValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeValueLabel.Name = "Label3"
        Me.CodeValueLabel.Size = New System.Drawing.Size(77, 23)
        Me.CodeValueLabel.TabIndex = 0
        Me.CodeValueLabel.Text = "Código"
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(3, 471)
        Me.TouchKeyboard.Margin = New System.Windows.Forms.Padding(4)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(795, 257)
        Me.TouchKeyboard.TabIndex = 26
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Me.SearchTextBox
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'SearchButtonsPanel
        '
        Me.SearchButtonsPanel.BackColor = System.Drawing.Color.White
        Me.SearchButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchButtonsPanel.Controls.Add(Me.SearchButtonsHeaderPanel)
        Me.SearchButtonsPanel.Controls.Add(Me.SearchByNameButton)
        Me.SearchButtonsPanel.Controls.Add(Me.SearchByPhoneButton)
        Me.SearchButtonsPanel.Location = New System.Drawing.Point(801, 302)
        Me.SearchButtonsPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchButtonsPanel.Name = "Panel5"
        Me.SearchButtonsPanel.Size = New System.Drawing.Size(207, 205)
        Me.SearchButtonsPanel.TabIndex = 44
        '
        'SearchButtonsHeaderPanel
        '
        Me.SearchButtonsHeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchButtonsHeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButtonsHeaderPanel.ForeColor = System.Drawing.Color.Red
        Me.SearchButtonsHeaderPanel.Location = New System.Drawing.Point(5, 222)
        Me.SearchButtonsHeaderPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchButtonsHeaderPanel.Name = "Panel6"
        Me.SearchButtonsHeaderPanel.Size = New System.Drawing.Size(207, 0)
        Me.SearchButtonsHeaderPanel.TabIndex = 63
        '
        'CustomerSearchForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormTpvBuscarClientesJalterix"
        Me.ShowInTaskbar = False
        Me.Text = "BÚSQUEDA DE CLIENTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ActionPanel.ResumeLayout(False)
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScrollButtonPanel.ResumeLayout(False)
        Me.DetailsPanel.ResumeLayout(False)
        Me.SearchButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchTextLabel As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend WithEvents CustomerGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents ScrollButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents TradeNameValueLabel As System.Windows.Forms.Label
    Friend WithEvents CodeValueLabel As System.Windows.Forms.Label
    Friend WithEvents PopulationValueLabel As System.Windows.Forms.Label
    Friend WithEvents PopulationLabel As System.Windows.Forms.Label
    Friend WithEvents AddressValueLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents CountryValueLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents TradeNameLabel As System.Windows.Forms.Label
    Friend WithEvents TradeNameCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeValueLabel As System.Windows.Forms.Label
    Friend WithEvents PostalCodeLabel As System.Windows.Forms.Label
    Friend WithEvents MobilePhoneValueLabel As System.Windows.Forms.Label
    Friend WithEvents MobilePhoneLabel As System.Windows.Forms.Label
    Friend WithEvents LandlinePhoneValueLabel As System.Windows.Forms.Label
    Friend WithEvents LandlinePhoneLabel As System.Windows.Forms.Label
    Friend WithEvents ActionsMessagePanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchButtonsHeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchByPhoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchByNameButton As CapaUtil.TellaNoBotonClick
End Class
