<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WifiManualKeyForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ValuesPanel As System.Windows.Forms.Panel
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents AddTimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AmountButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TimeValueLabel As System.Windows.Forms.Label
    Friend WithEvents SubtractTimeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountValueLabel As CapaUtil.TellaNoLabelFormat

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ValuesPanel = New System.Windows.Forms.Panel()
        Me.AmountValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SubtractTimeButton = New CapaUtil.TellaNoBotonClick()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New System.Windows.Forms.Label()
        Me.TimeValueLabel = New System.Windows.Forms.Label()
        Me.AmountButton = New CapaUtil.TellaNoBotonClick()
        Me.AddTimeButton = New CapaUtil.TellaNoBotonClick()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ValuesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 272)
        Me.PanelPie.Size = New System.Drawing.Size(609, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ValuesPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(609, 341)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ValuesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculadora
        '
        Me.Calculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(376, 12)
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
        'PanelVales
        '
        Me.ValuesPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ValuesPanel.BackColor = System.Drawing.Color.White
        Me.ValuesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValuesPanel.Controls.Add(Me.AmountValueLabel)
        Me.ValuesPanel.Controls.Add(Me.SubtractTimeButton)
        Me.ValuesPanel.Controls.Add(Me.TimeLabel)
        Me.ValuesPanel.Controls.Add(Me.AmountLabel)
        Me.ValuesPanel.Controls.Add(Me.TimeValueLabel)
        Me.ValuesPanel.Controls.Add(Me.AmountButton)
        Me.ValuesPanel.Controls.Add(Me.AddTimeButton)
        Me.ValuesPanel.Location = New System.Drawing.Point(6, 12)
        Me.ValuesPanel.Name = "PanelVales"
        Me.ValuesPanel.Size = New System.Drawing.Size(361, 249)
        Me.ValuesPanel.TabIndex = 68
        '
        'LblImporte
        '
        Me.AmountValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValueLabel.Location = New System.Drawing.Point(126, 126)
        Me.AmountValueLabel.Name = "LblImporte"
        Me.AmountValueLabel.Size = New System.Drawing.Size(90, 23)
        Me.AmountValueLabel.TabIndex = 146
        Me.AmountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValueLabel.Value = Nothing
        Me.AmountValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.AmountValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValueLabel.VerMoneda = True
        '
        'BtnMenosTiempo
        '
        Me.SubtractTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.SubtractTimeButton.CausesValidation = False
        Me.SubtractTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubtractTimeButton.Location = New System.Drawing.Point(126, 84)
        Me.SubtractTimeButton.Name = "BtnMenosTiempo"
        Me.SubtractTimeButton.Size = New System.Drawing.Size(33, 23)
        Me.SubtractTimeButton.TabIndex = 139
        Me.SubtractTimeButton.TabStop = False
        Me.SubtractTimeButton.Text = "-"
        Me.SubtractTimeButton.UseVisualStyleBackColor = False
        '
        'LabelTiempo
        '
        Me.TimeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.ForeColor = System.Drawing.Color.Black
        Me.TimeLabel.Location = New System.Drawing.Point(59, 84)
        Me.TimeLabel.Name = "LabelTiempo"
        Me.TimeLabel.Size = New System.Drawing.Size(63, 23)
        Me.TimeLabel.TabIndex = 122
        Me.TimeLabel.Text = "Minutos"
        Me.TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImporte
        '
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.ForeColor = System.Drawing.Color.Black
        Me.AmountLabel.Location = New System.Drawing.Point(59, 126)
        Me.AmountLabel.Name = "LabelImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(63, 23)
        Me.AmountLabel.TabIndex = 125
        Me.AmountLabel.Text = "Importe"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTiempo
        '
        Me.TimeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TimeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeValueLabel.ForeColor = System.Drawing.Color.Black
        Me.TimeValueLabel.Location = New System.Drawing.Point(164, 84)
        Me.TimeValueLabel.Name = "LblTiempo"
        Me.TimeValueLabel.Size = New System.Drawing.Size(53, 23)
        Me.TimeValueLabel.TabIndex = 137
        Me.TimeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnImporte
        '
        Me.AmountButton.BackColor = System.Drawing.Color.Transparent
        Me.AmountButton.CausesValidation = False
        Me.AmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountButton.Location = New System.Drawing.Point(222, 126)
        Me.AmountButton.Name = "BtnImporte"
        Me.AmountButton.Size = New System.Drawing.Size(33, 23)
        Me.AmountButton.TabIndex = 132
        Me.AmountButton.TabStop = False
        Me.AmountButton.Text = ". . ."
        Me.AmountButton.UseVisualStyleBackColor = False
        '
        'BtnMasTiempo
        '
        Me.AddTimeButton.BackColor = System.Drawing.Color.Transparent
        Me.AddTimeButton.CausesValidation = False
        Me.AddTimeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddTimeButton.Location = New System.Drawing.Point(222, 84)
        Me.AddTimeButton.Name = "BtnMasTiempo"
        Me.AddTimeButton.Size = New System.Drawing.Size(33, 23)
        Me.AddTimeButton.TabIndex = 123
        Me.AddTimeButton.TabStop = False
        Me.AddTimeButton.Text = "+"
        Me.AddTimeButton.UseVisualStyleBackColor = False
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = appearance9
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(63, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = appearance9
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = appearance10
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(413, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = appearance10
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTpvWifiManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 341)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvWifiManual"
        Me.ShowInTaskbar = False
        Me.Text = "GENERAR CLAVE SEGURWIFI"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ValuesPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
