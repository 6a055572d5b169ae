<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherSelectionForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ValuesPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AmountValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.VoucherGroup = New System.Windows.Forms.GroupBox()
        Me.ClearButton = New CapaUtil.TellaNoBotonClick()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalValueLabel = New System.Windows.Forms.Label()
        Me.NumberButton = New CapaUtil.TellaNoBotonClick()
        Me.NumberValueLabel = New System.Windows.Forms.Label()
        Me.TerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.ButtonsPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.ValuesPanel.SuspendLayout()
        Me.VoucherGroup.SuspendLayout()
        Me.ButtonsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ButtonsPanel)
        Me.PanelPpal.Controls.Add(Me.ValuesPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(500, 364)
        '
        'Calculadora
        '
        Me.Calculator.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Calculator.Location = New System.Drawing.Point(267, 7)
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
        Me.ValuesPanel.Controls.Add(Me.Label2)
        Me.ValuesPanel.Controls.Add(Me.AmountValueLabel)
        Me.ValuesPanel.Controls.Add(Me.StatusLabel)
        Me.ValuesPanel.Controls.Add(Me.VoucherGroup)
        Me.ValuesPanel.Location = New System.Drawing.Point(6, 7)
        Me.ValuesPanel.Name = "PanelVales"
        Me.ValuesPanel.Size = New System.Drawing.Size(252, 249)
        Me.ValuesPanel.TabIndex = 68
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 23)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "Importe del pago"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblImporte
        '
        Me.AmountValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValueLabel.Location = New System.Drawing.Point(133, 21)
        Me.AmountValueLabel.Name = "LblImporte"
        Me.AmountValueLabel.Size = New System.Drawing.Size(80, 23)
        Me.AmountValueLabel.TabIndex = 145
        Me.AmountValueLabel.Text = "88,00 €"
        Me.AmountValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValueLabel.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.AmountValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountValueLabel.VerFechaLimite = New Date(0L)
        Me.AmountValueLabel.VerMoneda = True
        '
        'LblEstado
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Red
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(29, 212)
        Me.StatusLabel.Name = "LblEstado"
        Me.StatusLabel.Size = New System.Drawing.Size(168, 23)
        Me.StatusLabel.TabIndex = 141
        Me.StatusLabel.Text = "VALE GASTADO"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusLabel.Visible = False
        '
        'GroupVale
        '
        Me.VoucherGroup.BackColor = System.Drawing.Color.White
        Me.VoucherGroup.Controls.Add(Me.ClearButton)
        Me.VoucherGroup.Controls.Add(Me.NumberLabel)
        Me.VoucherGroup.Controls.Add(Me.TerminalLabel)
        Me.VoucherGroup.Controls.Add(Me.TerminalValueLabel)
        Me.VoucherGroup.Controls.Add(Me.NumberButton)
        Me.VoucherGroup.Controls.Add(Me.NumberValueLabel)
        Me.VoucherGroup.Controls.Add(Me.TerminalButton)
        Me.VoucherGroup.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoucherGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VoucherGroup.Location = New System.Drawing.Point(16, 55)
        Me.VoucherGroup.Name = "GroupVale"
        Me.VoucherGroup.Size = New System.Drawing.Size(197, 149)
        Me.VoucherGroup.TabIndex = 142
        Me.VoucherGroup.TabStop = False
        Me.VoucherGroup.Text = " Vale"
        '
        'BtnBorrar
        '
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.CausesValidation = False
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Location = New System.Drawing.Point(124, 114)
        Me.ClearButton.Name = "BtnBorrar"
        Me.ClearButton.Size = New System.Drawing.Size(57, 23)
        Me.ClearButton.TabIndex = 163
        Me.ClearButton.TabStop = False
        Me.ClearButton.Text = "Borrar"
        Me.ClearButton.UseVisualStyleBackColor = False
        '
        'LabelNumero
        '
        Me.NumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberLabel.Location = New System.Drawing.Point(10, 35)
        Me.NumberLabel.Name = "LabelNumero"
        Me.NumberLabel.Size = New System.Drawing.Size(63, 23)
        Me.NumberLabel.TabIndex = 122
        Me.NumberLabel.Text = "Número"
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTerminal
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.ForeColor = System.Drawing.Color.Black
        Me.TerminalLabel.Location = New System.Drawing.Point(10, 77)
        Me.TerminalLabel.Name = "LabelTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(63, 23)
        Me.TerminalLabel.TabIndex = 125
        Me.TerminalLabel.Text = "Terminal"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTerminal
        '
        Me.TerminalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValueLabel.ForeColor = System.Drawing.Color.Black
        Me.TerminalValueLabel.Location = New System.Drawing.Point(75, 77)
        Me.TerminalValueLabel.Name = "LblTerminal"
        Me.TerminalValueLabel.Size = New System.Drawing.Size(63, 23)
        Me.TerminalValueLabel.TabIndex = 138
        Me.TerminalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnNumero
        '
        Me.NumberButton.BackColor = System.Drawing.Color.Transparent
        Me.NumberButton.CausesValidation = False
        Me.NumberButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberButton.Location = New System.Drawing.Point(144, 35)
        Me.NumberButton.Name = "BtnNumero"
        Me.NumberButton.Size = New System.Drawing.Size(37, 23)
        Me.NumberButton.TabIndex = 123
        Me.NumberButton.TabStop = False
        Me.NumberButton.Text = ". . ."
        Me.NumberButton.UseVisualStyleBackColor = False
        '
        'LblNumero
        '
        Me.NumberValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberValueLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberValueLabel.Location = New System.Drawing.Point(75, 35)
        Me.NumberValueLabel.Name = "LblNumero"
        Me.NumberValueLabel.Size = New System.Drawing.Size(63, 23)
        Me.NumberValueLabel.TabIndex = 137
        Me.NumberValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnTerminal
        '
        Me.TerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.TerminalButton.CausesValidation = False
        Me.TerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalButton.Location = New System.Drawing.Point(144, 77)
        Me.TerminalButton.Name = "BtnTerminal"
        Me.TerminalButton.Size = New System.Drawing.Size(37, 23)
        Me.TerminalButton.TabIndex = 132
        Me.TerminalButton.TabStop = False
        Me.TerminalButton.Text = ". . ."
        Me.TerminalButton.UseVisualStyleBackColor = False
        '
        'PanelBotones
        '
        Me.ButtonsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonsPanel.BackColor = System.Drawing.Color.White
        Me.ButtonsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonsPanel.Controls.Add(Me.CancelButton)
        Me.ButtonsPanel.Controls.Add(Me.AcceptButton)
        Me.ButtonsPanel.Location = New System.Drawing.Point(6, 262)
        Me.ButtonsPanel.Name = "PanelBotones"
        Me.ButtonsPanel.Size = New System.Drawing.Size(486, 91)
        Me.ButtonsPanel.TabIndex = 70
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(56, 24)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Nuevo
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(297, 24)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FormTpvValesLecturaSimple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 364)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvValesLecturaSimple"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE VALES"
        Me.PanelPpal.ResumeLayout(False)
        Me.ValuesPanel.ResumeLayout(False)
        Me.VoucherGroup.ResumeLayout(False)
        Me.ButtonsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ValuesPanel As System.Windows.Forms.Panel
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents NumberButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonsPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalValueLabel As System.Windows.Forms.Label
    Friend WithEvents NumberValueLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents VoucherGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AmountValueLabel As CapaUtil.TellaNoLabelFormat

End Class
