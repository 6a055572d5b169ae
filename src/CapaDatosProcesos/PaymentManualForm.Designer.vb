<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentManualForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.CardPanel = New System.Windows.Forms.Panel()
        Me.YearValueLabel = New System.Windows.Forms.Label()
        Me.MonthValueLabel = New System.Windows.Forms.Label()
        Me.CardValueLabel = New System.Windows.Forms.Label()
        Me.YearLabel = New System.Windows.Forms.Label()
        Me.YearButton = New CapaUtil.TellaNoBotonClick()
        Me.MonthLabel = New System.Windows.Forms.Label()
        Me.MonthButton = New CapaUtil.TellaNoBotonClick()
        Me.CardLabel = New System.Windows.Forms.Label()
        Me.CardButton = New CapaUtil.TellaNoBotonClick()
        Me.ExpiryLabel = New System.Windows.Forms.Label()
        Me.ActionPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.CardPanel.SuspendLayout()
        Me.ActionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionPanel)
        Me.PanelPpal.Controls.Add(Me.CardPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(651, 262)
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(6, 6)
        Me.Calculator.MargenDer = 8
        Me.Calculator.MargenInf = 8
        Me.Calculator.MargenIzq = 8
        Me.Calculator.MargenSup = 8
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(225, 249)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CardPanel
        '
        Me.CardPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CardPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CardPanel.Controls.Add(Me.YearValueLabel)
        Me.CardPanel.Controls.Add(Me.MonthValueLabel)
        Me.CardPanel.Controls.Add(Me.CardValueLabel)
        Me.CardPanel.Controls.Add(Me.YearLabel)
        Me.CardPanel.Controls.Add(Me.YearButton)
        Me.CardPanel.Controls.Add(Me.MonthLabel)
        Me.CardPanel.Controls.Add(Me.MonthButton)
        Me.CardPanel.Controls.Add(Me.CardLabel)
        Me.CardPanel.Controls.Add(Me.CardButton)
        Me.CardPanel.Controls.Add(Me.ExpiryLabel)
        Me.CardPanel.Location = New System.Drawing.Point(242, 6)
        Me.CardPanel.Name = "Panel5"
        Me.CardPanel.Size = New System.Drawing.Size(403, 157)
        Me.CardPanel.TabIndex = 68
        '
        'YearValueLabel
        '
        Me.YearValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.YearValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YearValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearValueLabel.Location = New System.Drawing.Point(304, 88)
        Me.YearValueLabel.Name = "LblAny"
        Me.YearValueLabel.Size = New System.Drawing.Size(33, 23)
        Me.YearValueLabel.TabIndex = 139
        Me.YearValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MonthValueLabel
        '
        Me.MonthValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MonthValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MonthValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthValueLabel.Location = New System.Drawing.Point(150, 88)
        Me.MonthValueLabel.Name = "LblMes"
        Me.MonthValueLabel.Size = New System.Drawing.Size(33, 23)
        Me.MonthValueLabel.TabIndex = 138
        Me.MonthValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CardValueLabel
        '
        Me.CardValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CardValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CardValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardValueLabel.Location = New System.Drawing.Point(105, 43)
        Me.CardValueLabel.Name = "LblTarjeta"
        Me.CardValueLabel.Size = New System.Drawing.Size(153, 23)
        Me.CardValueLabel.TabIndex = 137
        Me.CardValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearLabel
        '
        Me.YearLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearLabel.Location = New System.Drawing.Point(261, 88)
        Me.YearLabel.Name = "Label6"
        Me.YearLabel.Size = New System.Drawing.Size(37, 23)
        Me.YearLabel.TabIndex = 136
        Me.YearLabel.Text = "Año"
        Me.YearLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YearButton
        '
        Me.YearButton.BackColor = System.Drawing.Color.Transparent
        Me.YearButton.CausesValidation = False
        Me.YearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearButton.Location = New System.Drawing.Point(343, 88)
        Me.YearButton.Name = "BtnAny"
        Me.YearButton.Size = New System.Drawing.Size(40, 23)
        Me.YearButton.TabIndex = 135
        Me.YearButton.TabStop = False
        Me.YearButton.Text = ". . ."
        Me.YearButton.UseVisualStyleBackColor = False
        '
        'MonthLabel
        '
        Me.MonthLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthLabel.Location = New System.Drawing.Point(102, 88)
        Me.MonthLabel.Name = "Label7"
        Me.MonthLabel.Size = New System.Drawing.Size(42, 23)
        Me.MonthLabel.TabIndex = 133
        Me.MonthLabel.Text = "Mes"
        Me.MonthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthButton
        '
        Me.MonthButton.BackColor = System.Drawing.Color.Transparent
        Me.MonthButton.CausesValidation = False
        Me.MonthButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthButton.Location = New System.Drawing.Point(189, 88)
        Me.MonthButton.Name = "BtnMes"
        Me.MonthButton.Size = New System.Drawing.Size(40, 23)
        Me.MonthButton.TabIndex = 132
        Me.MonthButton.TabStop = False
        Me.MonthButton.Text = ". . ."
        Me.MonthButton.UseVisualStyleBackColor = False
        '
        'CardLabel
        '
        Me.CardLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardLabel.Location = New System.Drawing.Point(17, 44)
        Me.CardLabel.Name = "Label3"
        Me.CardLabel.Size = New System.Drawing.Size(82, 23)
        Me.CardLabel.TabIndex = 122
        Me.CardLabel.Text = "Tarjeta"
        Me.CardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CardButton
        '
        Me.CardButton.BackColor = System.Drawing.Color.Transparent
        Me.CardButton.CausesValidation = False
        Me.CardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardButton.Location = New System.Drawing.Point(264, 43)
        Me.CardButton.Name = "BtnTarjeta"
        Me.CardButton.Size = New System.Drawing.Size(40, 23)
        Me.CardButton.TabIndex = 123
        Me.CardButton.TabStop = False
        Me.CardButton.Text = ". . ."
        Me.CardButton.UseVisualStyleBackColor = False
        '
        'ExpiryLabel
        '
        Me.ExpiryLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryLabel.Location = New System.Drawing.Point(17, 88)
        Me.ExpiryLabel.Name = "Label4"
        Me.ExpiryLabel.Size = New System.Drawing.Size(85, 23)
        Me.ExpiryLabel.TabIndex = 125
        Me.ExpiryLabel.Text = "Caducidad"
        Me.ExpiryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.CancelButton)
        Me.ActionPanel.Controls.Add(Me.AcceptButton)
        Me.ActionPanel.Location = New System.Drawing.Point(242, 169)
        Me.ActionPanel.Name = "Panel6"
        Me.ActionPanel.Size = New System.Drawing.Size(409, 93)
        Me.ActionPanel.TabIndex = 70
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(43, 25)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance6
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(232, 25)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance6
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PaymentManualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 262)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvVisaManual"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA MANUAL DE TARJETAS"
        Me.PanelPpal.ResumeLayout(False)
        Me.CardPanel.ResumeLayout(False)
        Me.ActionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents CardPanel As System.Windows.Forms.Panel
    Friend WithEvents CardLabel As System.Windows.Forms.Label
    Friend WithEvents CardButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExpiryLabel As System.Windows.Forms.Label
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents YearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend WithEvents MonthButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents YearValueLabel As System.Windows.Forms.Label
    Friend WithEvents MonthValueLabel As System.Windows.Forms.Label
    Friend WithEvents CardValueLabel As System.Windows.Forms.Label
End Class
