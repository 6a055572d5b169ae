<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemporaryPriceQuestionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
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
        Me.MainContentPanel = New System.Windows.Forms.Panel()
        Me.AllNoneGroup = New System.Windows.Forms.GroupBox()
        Me.NoneButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ManagementPricesGroup = New System.Windows.Forms.GroupBox()
        Me.ManagementNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.ManagementAllButton = New CapaUtil.TellaNoBotonClick()
        Me.RatesLabel = New System.Windows.Forms.Label()
        Me.AgreedPricesLabel = New System.Windows.Forms.Label()
        Me.TpvPricesGroup = New System.Windows.Forms.GroupBox()
        Me.TpvNoneButton = New CapaUtil.TellaNoBotonClick()
        Me.TpvAllButton = New CapaUtil.TellaNoBotonClick()
        Me.Price1Label = New System.Windows.Forms.Label()
        Me.Price2Label = New System.Windows.Forms.Label()
        Me.Price3Label = New System.Windows.Forms.Label()
        Me.Price5Label = New System.Windows.Forms.Label()
        Me.Price4Label = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ConsultButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainContentPanel.SuspendLayout()
        Me.AllNoneGroup.SuspendLayout()
        Me.ManagementPricesGroup.SuspendLayout()
        Me.TpvPricesGroup.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.ConsultButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 540)
        Me.PanelPie.Size = New System.Drawing.Size(555, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.MainContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(555, 609)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'MainContentPanel
        '
        Me.MainContentPanel.BackColor = System.Drawing.Color.White
        Me.MainContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainContentPanel.Controls.Add(Me.AllNoneGroup)
        Me.MainContentPanel.Controls.Add(Me.ManagementPricesGroup)
        Me.MainContentPanel.Controls.Add(Me.TpvPricesGroup)
        Me.MainContentPanel.Location = New System.Drawing.Point(6, 106)
        Me.MainContentPanel.Name = "Panel5"
        Me.MainContentPanel.Size = New System.Drawing.Size(543, 426)
        Me.MainContentPanel.TabIndex = 68
        '
        'AllNoneGroup
        '
        Me.AllNoneGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllNoneGroup.Controls.Add(Me.NoneButton)
        Me.AllNoneGroup.Controls.Add(Me.AllButton)
        Me.AllNoneGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllNoneGroup.ForeColor = System.Drawing.Color.Navy
        Me.AllNoneGroup.Location = New System.Drawing.Point(31, 348)
        Me.AllNoneGroup.Name = "PanelTodosNinguno"
        Me.AllNoneGroup.Size = New System.Drawing.Size(478, 64)
        Me.AllNoneGroup.TabIndex = 146
        Me.AllNoneGroup.TabStop = False
        '
        'NoneButton
        '
        Me.NoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoneButton.Appearance = Appearance1
        Me.NoneButton.BackColor = System.Drawing.Color.Transparent
        Me.NoneButton.ConHover = True
        Me.NoneButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoneButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.NoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoneButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.NoneButton.Image = Nothing
        Me.NoneButton.Location = New System.Drawing.Point(288, 19)
        Me.NoneButton.Name = "BtnNinguno"
        Me.NoneButton.PressedAppearance = Appearance1
        Me.NoneButton.Size = New System.Drawing.Size(90, 32)
        Me.NoneButton.TabIndex = 147
        Me.NoneButton.Tag = "2"
        Me.NoneButton.Text = "Ninguno"
        Me.NoneButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoneButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AllButton
        '
        Me.AllButton.Appearance = Appearance2
        Me.AllButton.BackColor = System.Drawing.Color.Transparent
        Me.AllButton.ConHover = True
        Me.AllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AllButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.AllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.AllButton.Image = Nothing
        Me.AllButton.Location = New System.Drawing.Point(100, 19)
        Me.AllButton.Name = "BtnTodos"
        Me.AllButton.PressedAppearance = Appearance2
        Me.AllButton.Size = New System.Drawing.Size(90, 32)
        Me.AllButton.TabIndex = 146
        Me.AllButton.Tag = "2"
        Me.AllButton.Text = "Todos"
        Me.AllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ManagementPricesGroup
        '
        Me.ManagementPricesGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ManagementPricesGroup.Controls.Add(Me.ManagementNoneButton)
        Me.ManagementPricesGroup.Controls.Add(Me.ManagementAllButton)
        Me.ManagementPricesGroup.Controls.Add(Me.RatesLabel)
        Me.ManagementPricesGroup.Controls.Add(Me.AgreedPricesLabel)
        Me.ManagementPricesGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementPricesGroup.ForeColor = System.Drawing.Color.Navy
        Me.ManagementPricesGroup.Location = New System.Drawing.Point(31, 160)
        Me.ManagementPricesGroup.Name = "PanelGestion"
        Me.ManagementPricesGroup.Size = New System.Drawing.Size(478, 172)
        Me.ManagementPricesGroup.TabIndex = 145
        Me.ManagementPricesGroup.TabStop = False
        Me.ManagementPricesGroup.Text = "Precios de Gestión"
        '
        'ManagementNoneButton
        '
        Me.ManagementNoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ManagementNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.ManagementNoneButton.CausesValidation = False
        Me.ManagementNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementNoneButton.Location = New System.Drawing.Point(430, 126)
        Me.ManagementNoneButton.Name = "BtnNingunoGestion"
        Me.ManagementNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.ManagementNoneButton.TabIndex = 145
        Me.ManagementNoneButton.TabStop = False
        Me.ManagementNoneButton.Tag = "2"
        Me.ManagementNoneButton.Text = "N"
        Me.ManagementNoneButton.UseVisualStyleBackColor = False
        '
        'ManagementAllButton
        '
        Me.ManagementAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ManagementAllButton.BackColor = System.Drawing.Color.Transparent
        Me.ManagementAllButton.CausesValidation = False
        Me.ManagementAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementAllButton.Location = New System.Drawing.Point(389, 126)
        Me.ManagementAllButton.Name = "BtnTodosGestion"
        Me.ManagementAllButton.Size = New System.Drawing.Size(35, 32)
        Me.ManagementAllButton.TabIndex = 144
        Me.ManagementAllButton.TabStop = False
        Me.ManagementAllButton.Tag = "2"
        Me.ManagementAllButton.Text = "T"
        Me.ManagementAllButton.UseVisualStyleBackColor = False
        '
        'RatesLabel
        '
        Me.RatesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RatesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RatesLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RatesLabel.ForeColor = System.Drawing.Color.Black
        Me.RatesLabel.Location = New System.Drawing.Point(100, 37)
        Me.RatesLabel.Name = "LblTarifas"
        Me.RatesLabel.Size = New System.Drawing.Size(278, 31)
        Me.RatesLabel.TabIndex = 142
        Me.RatesLabel.Text = "Tarifas de Artículos"
        Me.RatesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AgreedPricesLabel
        '
        Me.AgreedPricesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AgreedPricesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgreedPricesLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreedPricesLabel.ForeColor = System.Drawing.Color.Black
        Me.AgreedPricesLabel.Location = New System.Drawing.Point(100, 82)
        Me.AgreedPricesLabel.Name = "LblPactados"
        Me.AgreedPricesLabel.Size = New System.Drawing.Size(278, 31)
        Me.AgreedPricesLabel.TabIndex = 143
        Me.AgreedPricesLabel.Text = "Precios Pactados de Clientes"
        Me.AgreedPricesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TpvPricesGroup
        '
        Me.TpvPricesGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TpvPricesGroup.Controls.Add(Me.TpvNoneButton)
        Me.TpvPricesGroup.Controls.Add(Me.TpvAllButton)
        Me.TpvPricesGroup.Controls.Add(Me.Price1Label)
        Me.TpvPricesGroup.Controls.Add(Me.Price2Label)
        Me.TpvPricesGroup.Controls.Add(Me.Price3Label)
        Me.TpvPricesGroup.Controls.Add(Me.Price5Label)
        Me.TpvPricesGroup.Controls.Add(Me.Price4Label)
        Me.TpvPricesGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvPricesGroup.ForeColor = System.Drawing.Color.Navy
        Me.TpvPricesGroup.Location = New System.Drawing.Point(31, 15)
        Me.TpvPricesGroup.Name = "PanelPreciosTPV"
        Me.TpvPricesGroup.Size = New System.Drawing.Size(478, 129)
        Me.TpvPricesGroup.TabIndex = 144
        Me.TpvPricesGroup.TabStop = False
        Me.TpvPricesGroup.Text = "Precios de Venta del TPV"
        '
        'TpvNoneButton
        '
        Me.TpvNoneButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TpvNoneButton.BackColor = System.Drawing.Color.Transparent
        Me.TpvNoneButton.CausesValidation = False
        Me.TpvNoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvNoneButton.Location = New System.Drawing.Point(430, 81)
        Me.TpvNoneButton.Name = "BtnNingunoTPV"
        Me.TpvNoneButton.Size = New System.Drawing.Size(35, 32)
        Me.TpvNoneButton.TabIndex = 143
        Me.TpvNoneButton.TabStop = False
        Me.TpvNoneButton.Tag = "2"
        Me.TpvNoneButton.Text = "N"
        Me.TpvNoneButton.UseVisualStyleBackColor = False
        '
        'TpvAllButton
        '
        Me.TpvAllButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TpvAllButton.BackColor = System.Drawing.Color.Transparent
        Me.TpvAllButton.CausesValidation = False
        Me.TpvAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvAllButton.Location = New System.Drawing.Point(389, 81)
        Me.TpvAllButton.Name = "BtnTodosTPV"
        Me.TpvAllButton.Size = New System.Drawing.Size(35, 32)
        Me.TpvAllButton.TabIndex = 142
        Me.TpvAllButton.TabStop = False
        Me.TpvAllButton.Tag = "2"
        Me.TpvAllButton.Text = "T"
        Me.TpvAllButton.UseVisualStyleBackColor = False
        '
        'Price1Label
        '
        Me.Price1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price1Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price1Label.ForeColor = System.Drawing.Color.Black
        Me.Price1Label.Location = New System.Drawing.Point(76, 37)
        Me.Price1Label.Name = "LblPrecio1"
        Me.Price1Label.Size = New System.Drawing.Size(54, 31)
        Me.Price1Label.TabIndex = 137
        Me.Price1Label.Text = "1"
        Me.Price1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Price2Label
        '
        Me.Price2Label.BackColor = System.Drawing.Color.Lime
        Me.Price2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price2Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price2Label.ForeColor = System.Drawing.Color.Black
        Me.Price2Label.Location = New System.Drawing.Point(144, 37)
        Me.Price2Label.Name = "LblPrecio2"
        Me.Price2Label.Size = New System.Drawing.Size(54, 31)
        Me.Price2Label.TabIndex = 138
        Me.Price2Label.Text = "2"
        Me.Price2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Price3Label
        '
        Me.Price3Label.BackColor = System.Drawing.Color.LightGray
        Me.Price3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price3Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price3Label.ForeColor = System.Drawing.Color.Black
        Me.Price3Label.Location = New System.Drawing.Point(212, 37)
        Me.Price3Label.Name = "LblPrecio3"
        Me.Price3Label.Size = New System.Drawing.Size(54, 31)
        Me.Price3Label.TabIndex = 141
        Me.Price3Label.Text = "3"
        Me.Price3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Price5Label
        '
        Me.Price5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price5Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price5Label.ForeColor = System.Drawing.Color.Black
        Me.Price5Label.Location = New System.Drawing.Point(348, 37)
        Me.Price5Label.Name = "LblPrecio5"
        Me.Price5Label.Size = New System.Drawing.Size(54, 31)
        Me.Price5Label.TabIndex = 139
        Me.Price5Label.Text = "5"
        Me.Price5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Price4Label
        '
        Me.Price4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price4Label.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price4Label.ForeColor = System.Drawing.Color.Black
        Me.Price4Label.Location = New System.Drawing.Point(280, 37)
        Me.Price4Label.Name = "LblPrecio4"
        Me.Price4Label.Size = New System.Drawing.Size(54, 31)
        Me.Price4Label.TabIndex = 140
        Me.Price4Label.Text = "4"
        Me.Price4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance3
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(287, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance3
        Me.CancelButton.Size = New System.Drawing.Size(114, 40)
        Me.CancelButton.TabIndex = 57
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ConsultButton
        '
        Me.ConsultButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConsultButton.Appearance = Appearance4
        Me.ConsultButton.BackColor = System.Drawing.Color.Transparent
        Me.ConsultButton.ConHover = True
        Me.ConsultButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ConsultButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConsultButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ConsultButton.Image = Nothing
        Me.ConsultButton.Location = New System.Drawing.Point(17, 13)
        Me.ConsultButton.Name = "BtnConsultar"
        Me.ConsultButton.PressedAppearance = Appearance4
        Me.ConsultButton.Size = New System.Drawing.Size(114, 40)
        Me.ConsultButton.TabIndex = 56
        Me.ConsultButton.Text = "Consultar"
        Me.ConsultButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ConsultButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance5
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(422, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance5
        Me.AcceptButton.Size = New System.Drawing.Size(114, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HeaderPanel.Controls.Add(Me.NoticeLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(6, 3)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(543, 97)
        Me.HeaderPanel.TabIndex = 146
        '
        'NoticeLabel
        '
        Me.NoticeLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoticeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoticeLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeLabel.ForeColor = System.Drawing.Color.Navy
        Me.NoticeLabel.Location = New System.Drawing.Point(10, 10)
        Me.NoticeLabel.Name = "LblAviso"
        Me.NoticeLabel.Size = New System.Drawing.Size(523, 77)
        Me.NoticeLabel.TabIndex = 0
        Me.NoticeLabel.Text = "Seleccione las tarifas de precios que se verán afectadas por los precios tempora" & _
            "les"
        Me.NoticeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TemporaryPriceQuestionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 609)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvPreciosTempPregunta"
        Me.ShowInTaskbar = False
        Me.Text = "PRECIOS TEMPORALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainContentPanel.ResumeLayout(False)
        Me.AllNoneGroup.ResumeLayout(False)
        Me.ManagementPricesGroup.ResumeLayout(False)
        Me.TpvPricesGroup.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainContentPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Price1Label As System.Windows.Forms.Label
    Friend WithEvents Price2Label As System.Windows.Forms.Label
    Friend WithEvents RatesLabel As System.Windows.Forms.Label
    Friend WithEvents Price3Label As System.Windows.Forms.Label
    Friend WithEvents Price4Label As System.Windows.Forms.Label
    Friend WithEvents Price5Label As System.Windows.Forms.Label
    Friend WithEvents TpvPricesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AgreedPricesLabel As System.Windows.Forms.Label
    Friend WithEvents ManagementPricesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents TpvNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TpvAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ManagementNoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ManagementAllButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AllNoneGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NoneButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ConsultButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
End Class
