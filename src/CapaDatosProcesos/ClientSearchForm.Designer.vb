<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientSearchForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SearchTextLabel = New System.Windows.Forms.Label()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.TaxIdButton = New CapaUtil.TellaNoBotonClick()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EditClientButton = New CapaUtil.TellaNoBotonClick()
        Me.NewClientButton = New CapaUtil.TellaNoBotonClick()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MobilePhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.LandlinePhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.AliasButton = New CapaUtil.TellaNoBotonClick()
        Me.FiscalNameButton = New CapaUtil.TellaNoBotonClick()
        Me.TradeNameButton = New CapaUtil.TellaNoBotonClick()
        Me.SeparatorPanel = New System.Windows.Forms.Panel()
        Me.ClientGrid = New CapaUtil.TellaNoGrid()
        Me.ScrollPanel = New System.Windows.Forms.Panel()
        Me.ScrollDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ScrollUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.TaxIdValueLabel = New System.Windows.Forms.Label()
        Me.TaxIdLabel = New System.Windows.Forms.Label()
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
        Me.AliasValueLabel = New System.Windows.Forms.Label()
        Me.AliasLabel = New System.Windows.Forms.Label()
        Me.FiscalNameValueLabel = New System.Windows.Forms.Label()
        Me.FiscalNameLabel = New System.Windows.Forms.Label()
        Me.TradeNameValueLabel = New System.Windows.Forms.Label()
        Me.TradeNameLabel = New System.Windows.Forms.Label()
        Me.CodeValueLabel = New System.Windows.Forms.Label()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.KeyboardPanel = New CapaUtil.zTecladoTactil()
        Me.ExitAcceptPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        CType(Me.ClientGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScrollPanel.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.ExitAcceptPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DetailPanel)
        Me.PanelPpal.Controls.Add(Me.ScrollPanel)
        Me.PanelPpal.Controls.Add(Me.KeyboardPanel)
        Me.PanelPpal.Controls.Add(Me.ClientGrid)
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
        Me.SearchTextLabel.Location = New System.Drawing.Point(3, 431)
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
        Me.SearchTextBox.Location = New System.Drawing.Point(256, 431)
        Me.SearchTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchTextBox.Name = "Texto"
        Me.SearchTextBox.Size = New System.Drawing.Size(539, 25)
        Me.SearchTextBox.TabIndex = 23
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.White
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.ExitAcceptPanel)
        Me.ActionPanel.Controls.Add(Me.TaxIdButton)
        Me.ActionPanel.Controls.Add(Me.EditClientButton)
        Me.ActionPanel.Controls.Add(Me.NewClientButton)
        Me.ActionPanel.Controls.Add(Me.MobilePhoneButton)
        Me.ActionPanel.Controls.Add(Me.LandlinePhoneButton)
        Me.ActionPanel.Controls.Add(Me.AliasButton)
        Me.ActionPanel.Controls.Add(Me.FiscalNameButton)
        Me.ActionPanel.Controls.Add(Me.TradeNameButton)
        Me.ActionPanel.Controls.Add(Me.SeparatorPanel)
        Me.ActionPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionPanel.Location = New System.Drawing.Point(801, 264)
        Me.ActionPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ActionPanel.Name = "Panel1"
        Me.ActionPanel.Size = New System.Drawing.Size(207, 458)
        Me.ActionPanel.TabIndex = 24
        '
        'TaxIdButton
        '
        Me.TaxIdButton.CausesValidation = False
        Me.TaxIdButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxIdButton.Location = New System.Drawing.Point(10, 217)
        Me.TaxIdButton.Margin = New System.Windows.Forms.Padding(4)
        Me.TaxIdButton.Name = "Funcion11"
        Me.TaxIdButton.Size = New System.Drawing.Size(183, 36)
        Me.TaxIdButton.TabIndex = 74
        Me.TaxIdButton.TabStop = False
        Me.TaxIdButton.Text = "N.I.F."
        Me.TaxIdButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 55)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ExitButton.Name = "Funcion1"
        Me.ExitButton.Size = New System.Drawing.Size(183, 36)
        Me.ExitButton.TabIndex = 73
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EditClientButton
        '
        Me.EditClientButton.CausesValidation = False
        Me.EditClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditClientButton.Location = New System.Drawing.Point(10, 313)
        Me.EditClientButton.Margin = New System.Windows.Forms.Padding(4)
        Me.EditClientButton.Name = "Funcion10"
        Me.EditClientButton.Size = New System.Drawing.Size(183, 36)
        Me.EditClientButton.TabIndex = 72
        Me.EditClientButton.TabStop = False
        Me.EditClientButton.Text = "Modif. Cliente"
        Me.EditClientButton.UseVisualStyleBackColor = True
        '
        'NewClientButton
        '
        Me.NewClientButton.CausesValidation = False
        Me.NewClientButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewClientButton.Location = New System.Drawing.Point(10, 272)
        Me.NewClientButton.Margin = New System.Windows.Forms.Padding(4)
        Me.NewClientButton.Name = "Funcion9"
        Me.NewClientButton.Size = New System.Drawing.Size(183, 36)
        Me.NewClientButton.TabIndex = 71
        Me.NewClientButton.TabStop = False
        Me.NewClientButton.Text = "Nuevo Cliente"
        Me.NewClientButton.UseVisualStyleBackColor = True
        '
        'AcceptButton
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(11, 10)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AcceptButton.Name = "Funcion2"
        Me.AcceptButton.Size = New System.Drawing.Size(183, 36)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MobilePhoneButton
        '
        Me.MobilePhoneButton.CausesValidation = False
        Me.MobilePhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobilePhoneButton.Location = New System.Drawing.Point(10, 176)
        Me.MobilePhoneButton.Margin = New System.Windows.Forms.Padding(4)
        Me.MobilePhoneButton.Name = "Funcion8"
        Me.MobilePhoneButton.Size = New System.Drawing.Size(183, 36)
        Me.MobilePhoneButton.TabIndex = 68
        Me.MobilePhoneButton.TabStop = False
        Me.MobilePhoneButton.Text = "Tel Móvil"
        Me.MobilePhoneButton.UseVisualStyleBackColor = True
        '
        'LandlinePhoneButton
        '
        Me.LandlinePhoneButton.CausesValidation = False
        Me.LandlinePhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LandlinePhoneButton.Location = New System.Drawing.Point(10, 135)
        Me.LandlinePhoneButton.Margin = New System.Windows.Forms.Padding(4)
        Me.LandlinePhoneButton.Name = "Funcion5"
        Me.LandlinePhoneButton.Size = New System.Drawing.Size(183, 36)
        Me.LandlinePhoneButton.TabIndex = 67
        Me.LandlinePhoneButton.TabStop = False
        Me.LandlinePhoneButton.Text = "Tel. Fijo"
        Me.LandlinePhoneButton.UseVisualStyleBackColor = True
        '
        'AliasButton
        '
        Me.AliasButton.CausesValidation = False
        Me.AliasButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliasButton.Location = New System.Drawing.Point(10, 94)
        Me.AliasButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AliasButton.Name = "Funcion7"
        Me.AliasButton.Size = New System.Drawing.Size(183, 36)
        Me.AliasButton.TabIndex = 66
        Me.AliasButton.TabStop = False
        Me.AliasButton.Text = "Alias"
        Me.AliasButton.UseVisualStyleBackColor = True
        '
        'FiscalNameButton
        '
        Me.FiscalNameButton.CausesValidation = False
        Me.FiscalNameButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiscalNameButton.Location = New System.Drawing.Point(10, 53)
        Me.FiscalNameButton.Margin = New System.Windows.Forms.Padding(4)
        Me.FiscalNameButton.Name = "Funcion4"
        Me.FiscalNameButton.Size = New System.Drawing.Size(183, 36)
        Me.FiscalNameButton.TabIndex = 65
        Me.FiscalNameButton.TabStop = False
        Me.FiscalNameButton.Text = "Nombre Fiscal"
        Me.FiscalNameButton.UseVisualStyleBackColor = True
        '
        'TradeNameButton
        '
        Me.TradeNameButton.CausesValidation = False
        Me.TradeNameButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameButton.Location = New System.Drawing.Point(10, 9)
        Me.TradeNameButton.Margin = New System.Windows.Forms.Padding(4)
        Me.TradeNameButton.Name = "Funcion6"
        Me.TradeNameButton.Size = New System.Drawing.Size(183, 39)
        Me.TradeNameButton.TabIndex = 64
        Me.TradeNameButton.TabStop = False
        Me.TradeNameButton.Text = "Nombre Comercial"
        Me.TradeNameButton.UseVisualStyleBackColor = True
        '
        'SeparatorPanel
        '
        Me.SeparatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeparatorPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorPanel.ForeColor = System.Drawing.Color.Red
        Me.SeparatorPanel.Location = New System.Drawing.Point(-1, 223)
        Me.SeparatorPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.SeparatorPanel.Name = "Panel4"
        Me.SeparatorPanel.Size = New System.Drawing.Size(207, 0)
        Me.SeparatorPanel.TabIndex = 63
        '
        'ClientGrid
        '
        Me.ClientGrid.ArribaAbajo = False
        Me.ClientGrid.AsignarLayoutEdicion = False
        Me.ClientGrid.AsignarLayoutLectura = True
        Me.ClientGrid.BloquearEdicion = False
        Me.ClientGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.ClientGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.ClientGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.ClientGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.ClientGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.ClientGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.ClientGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.ClientGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientGrid.Location = New System.Drawing.Point(4, 4)
        Me.ClientGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.ClientGrid.Name = "GridClientes"
        Me.ClientGrid.Size = New System.Drawing.Size(945, 256)
        Me.ClientGrid.TabIndex = 25
        '
        'ScrollPanel
        '
        Me.ScrollPanel.BackColor = System.Drawing.Color.White
        Me.ScrollPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollPanel.Controls.Add(Me.ScrollDownButton)
        Me.ScrollPanel.Controls.Add(Me.ScrollUpButton)
        Me.ScrollPanel.Location = New System.Drawing.Point(953, 4)
        Me.ScrollPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.ScrollPanel.Name = "Panel2"
        Me.ScrollPanel.Size = New System.Drawing.Size(55, 256)
        Me.ScrollPanel.TabIndex = 42
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(4, 204)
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
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(4, 3)
        Me.ScrollUpButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScrollUpButton.Name = "Button1"
        Me.ScrollUpButton.Size = New System.Drawing.Size(45, 45)
        Me.ScrollUpButton.TabIndex = 65
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.TaxIdValueLabel)
        Me.DetailPanel.Controls.Add(Me.TaxIdLabel)
        Me.DetailPanel.Controls.Add(Me.PostalCodeValueLabel)
        Me.DetailPanel.Controls.Add(Me.PostalCodeLabel)
        Me.DetailPanel.Controls.Add(Me.MobilePhoneValueLabel)
        Me.DetailPanel.Controls.Add(Me.MobilePhoneLabel)
        Me.DetailPanel.Controls.Add(Me.LandlinePhoneValueLabel)
        Me.DetailPanel.Controls.Add(Me.LandlinePhoneLabel)
        Me.DetailPanel.Controls.Add(Me.PopulationValueLabel)
        Me.DetailPanel.Controls.Add(Me.PopulationLabel)
        Me.DetailPanel.Controls.Add(Me.AddressValueLabel)
        Me.DetailPanel.Controls.Add(Me.AddressLabel)
        Me.DetailPanel.Controls.Add(Me.AliasValueLabel)
        Me.DetailPanel.Controls.Add(Me.AliasLabel)
        Me.DetailPanel.Controls.Add(Me.FiscalNameValueLabel)
        Me.DetailPanel.Controls.Add(Me.FiscalNameLabel)
        Me.DetailPanel.Controls.Add(Me.TradeNameValueLabel)
        Me.DetailPanel.Controls.Add(Me.TradeNameLabel)
        Me.DetailPanel.Controls.Add(Me.CodeValueLabel)
        Me.DetailPanel.Controls.Add(Me.CodeLabel)
        Me.DetailPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailPanel.Location = New System.Drawing.Point(4, 264)
        Me.DetailPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.DetailPanel.Name = "Panel3"
        Me.DetailPanel.Size = New System.Drawing.Size(791, 158)
        Me.DetailPanel.TabIndex = 43
        '
        'TaxIdValueLabel
        '
        Me.TaxIdValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxIdValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxIdValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxIdValueLabel.Location = New System.Drawing.Point(86, 93)
        Me.TaxIdValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TaxIdValueLabel.Name = "Lbl5"
        Me.TaxIdValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.TaxIdValueLabel.TabIndex = 19
        Me.TaxIdValueLabel.Text = "999999"
        Me.TaxIdValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaxIdLabel
        '
        Me.TaxIdLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxIdLabel.Location = New System.Drawing.Point(8, 95)
        Me.TaxIdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TaxIdLabel.Name = "Label22"
        Me.TaxIdLabel.Size = New System.Drawing.Size(77, 23)
        Me.TaxIdLabel.TabIndex = 18
        Me.TaxIdLabel.Text = "N.I.F."
        '
        'PostalCodeValueLabel
        '
        Me.PostalCodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PostalCodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PostalCodeValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeValueLabel.Location = New System.Drawing.Point(86, 119)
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
        Me.PostalCodeLabel.Location = New System.Drawing.Point(7, 121)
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
        Me.MobilePhoneValueLabel.Location = New System.Drawing.Point(86, 64)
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
        Me.MobilePhoneLabel.Location = New System.Drawing.Point(8, 67)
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
        Me.LandlinePhoneValueLabel.Location = New System.Drawing.Point(86, 36)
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
        Me.LandlinePhoneLabel.Location = New System.Drawing.Point(7, 38)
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
        Me.PopulationValueLabel.Location = New System.Drawing.Point(347, 122)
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
        Me.PopulationLabel.Location = New System.Drawing.Point(212, 124)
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
        Me.AddressValueLabel.Location = New System.Drawing.Point(347, 93)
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
        Me.AddressLabel.Location = New System.Drawing.Point(212, 96)
        Me.AddressLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddressLabel.Name = "Label12"
        Me.AddressLabel.Size = New System.Drawing.Size(126, 23)
        Me.AddressLabel.TabIndex = 8
        Me.AddressLabel.Text = "Dirección"
        '
        'AliasValueLabel
        '
        Me.AliasValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AliasValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AliasValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliasValueLabel.Location = New System.Drawing.Point(347, 64)
        Me.AliasValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AliasValueLabel.Name = "Lbl8"
        Me.AliasValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.AliasValueLabel.TabIndex = 7
        Me.AliasValueLabel.Text = "999999"
        Me.AliasValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AliasValueLabel.UseMnemonic = False
        '
        'AliasLabel
        '
        Me.AliasLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AliasLabel.Location = New System.Drawing.Point(212, 67)
        Me.AliasLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AliasLabel.Name = "Label10"
        Me.AliasLabel.Size = New System.Drawing.Size(126, 23)
        Me.AliasLabel.TabIndex = 6
        Me.AliasLabel.Text = "Alias"
        '
        'FiscalNameValueLabel
        '
        Me.FiscalNameValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FiscalNameValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FiscalNameValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiscalNameValueLabel.Location = New System.Drawing.Point(347, 36)
        Me.FiscalNameValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FiscalNameValueLabel.Name = "Lbl7"
        Me.FiscalNameValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.FiscalNameValueLabel.TabIndex = 5
        Me.FiscalNameValueLabel.Text = "999999"
        Me.FiscalNameValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FiscalNameValueLabel.UseMnemonic = False
        '
        'FiscalNameLabel
        '
        Me.FiscalNameLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiscalNameLabel.Location = New System.Drawing.Point(212, 38)
        Me.FiscalNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FiscalNameLabel.Name = "Label8"
        Me.FiscalNameLabel.Size = New System.Drawing.Size(126, 23)
        Me.FiscalNameLabel.TabIndex = 4
        Me.FiscalNameLabel.Text = "Nombre Fiscal"
        '
        'TradeNameValueLabel
        '
        Me.TradeNameValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TradeNameValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TradeNameValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameValueLabel.Location = New System.Drawing.Point(347, 7)
        Me.TradeNameValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TradeNameValueLabel.Name = "Lbl6"
        Me.TradeNameValueLabel.Size = New System.Drawing.Size(437, 22)
        Me.TradeNameValueLabel.TabIndex = 3
        Me.TradeNameValueLabel.Text = "999999"
        Me.TradeNameValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TradeNameValueLabel.UseMnemonic = False
        '
        'TradeNameLabel
        '
        Me.TradeNameLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeNameLabel.Location = New System.Drawing.Point(212, 10)
        Me.TradeNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TradeNameLabel.Name = "Label6"
        Me.TradeNameLabel.Size = New System.Drawing.Size(126, 23)
        Me.TradeNameLabel.TabIndex = 2
        Me.TradeNameLabel.Text = "Nombre Comercial"
        '
        'CodeValueLabel
        '
        Me.CodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeValueLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeValueLabel.Location = New System.Drawing.Point(86, 8)
        Me.CodeValueLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeValueLabel.Name = "Lbl1"
        Me.CodeValueLabel.Size = New System.Drawing.Size(118, 22)
        Me.CodeValueLabel.TabIndex = 1
        Me.CodeValueLabel.Text = "999999"
        Me.CodeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CodeLabel
        '
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(8, 10)
        Me.CodeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CodeLabel.Name = "Label3"
        Me.CodeLabel.Size = New System.Drawing.Size(77, 23)
        Me.CodeLabel.TabIndex = 0
        Me.CodeLabel.Text = "Código"
        '
        'KeyboardPanel
        '
        Me.KeyboardPanel.BackColor = System.Drawing.SystemColors.Control
        Me.KeyboardPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KeyboardPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardPanel.Location = New System.Drawing.Point(3, 466)
        Me.KeyboardPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.KeyboardPanel.Name = "ZTecladoTactil1"
        Me.KeyboardPanel.Size = New System.Drawing.Size(795, 257)
        Me.KeyboardPanel.TabIndex = 26
        Me.KeyboardPanel.zColorFondoTitulo = System.Drawing.Color.White
        Me.KeyboardPanel.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.KeyboardPanel.zControlTexto = Me.SearchTextBox
        Me.KeyboardPanel.zCursores = True
        Me.KeyboardPanel.zEntradaTexto = False
        Me.KeyboardPanel.zEnviarPulsacionToParentOwner = False
        Me.KeyboardPanel.zPosicionFija = False
        Me.KeyboardPanel.zTitulo = "Descripción Teclado"
        Me.KeyboardPanel.zVisualizarTitulo = False
        '
        'ExitAcceptPanel
        '
        Me.ExitAcceptPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ExitAcceptPanel.Controls.Add(Me.AcceptButton)
        Me.ExitAcceptPanel.Controls.Add(Me.ExitButton)
        Me.ExitAcceptPanel.Location = New System.Drawing.Point(-1, 357)
        Me.ExitAcceptPanel.Name = "Panel5"
        Me.ExitAcceptPanel.Size = New System.Drawing.Size(207, 100)
        Me.ExitAcceptPanel.TabIndex = 75
        '
        'ClientSearchForm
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
        Me.Name = "FormTpvBuscarClientesNombre"
        Me.ShowInTaskbar = False
        Me.Text = "BÚSQUEDA DE CLIENTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ActionPanel.ResumeLayout(False)
        CType(Me.ClientGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScrollPanel.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.ExitAcceptPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SearchTextLabel As Label
    Friend WithEvents SearchTextBox As TextBox
    Friend WithEvents ActionPanel As Panel
    Friend WithEvents ClientGrid As CapaUtil.TellaNoGrid
    Friend WithEvents KeyboardPanel As CapaUtil.zTecladoTactil
    Friend WithEvents ScrollPanel As Panel
    Friend WithEvents DetailPanel As Panel
    Friend WithEvents CodeValueLabel As Label
    Friend WithEvents CodeLabel As Label
    Friend WithEvents PopulationValueLabel As Label
    Friend WithEvents PopulationLabel As Label
    Friend WithEvents AddressValueLabel As Label
    Friend WithEvents AddressLabel As Label
    Friend WithEvents AliasValueLabel As Label
    Friend WithEvents AliasLabel As Label
    Friend WithEvents FiscalNameValueLabel As Label
    Friend WithEvents FiscalNameLabel As Label
    Friend WithEvents TradeNameValueLabel As Label
    Friend WithEvents TradeNameLabel As Label
    Friend WithEvents PostalCodeValueLabel As Label
    Friend WithEvents PostalCodeLabel As Label
    Friend WithEvents MobilePhoneValueLabel As Label
    Friend WithEvents MobilePhoneLabel As Label
    Friend WithEvents LandlinePhoneValueLabel As Label
    Friend WithEvents LandlinePhoneLabel As Label
    Friend WithEvents TaxIdValueLabel As Label
    Friend WithEvents TaxIdLabel As Label
    Friend WithEvents SeparatorPanel As Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ScrollUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MobilePhoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents LandlinePhoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AliasButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FiscalNameButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TradeNameButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EditClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NewClientButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TaxIdButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitAcceptPanel As Panel
End Class
