<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashPaymentManualForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.CambioLabel = New System.Windows.Forms.Label()
        Me.DeliveredLabel = New System.Windows.Forms.Label()
        Me.ImporteLabel = New System.Windows.Forms.Label()
        Me.ChangeValueLabel = New System.Windows.Forms.Label()
        Me.DeliveredValueLabel = New System.Windows.Forms.Label()
        Me.ImporteValueLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.DeliveredButton = New CapaUtil.TellaNoBotonClick()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 265)
        Me.PanelPie.Size = New System.Drawing.Size(636, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DeliveredButton)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.CambioLabel)
        Me.PanelPpal.Controls.Add(Me.DeliveredLabel)
        Me.PanelPpal.Controls.Add(Me.ImporteLabel)
        Me.PanelPpal.Controls.Add(Me.ChangeValueLabel)
        Me.PanelPpal.Controls.Add(Me.DeliveredValueLabel)
        Me.PanelPpal.Controls.Add(Me.ImporteValueLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(636, 334)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ImporteValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DeliveredValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ChangeValueLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ImporteLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DeliveredLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CambioLabel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DeliveredButton, 0)
        '
        'CambioLabel
        '
        Me.CambioLabel.AutoSize = True
        Me.CambioLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CambioLabel.ForeColor = System.Drawing.Color.Gray
        Me.CambioLabel.Location = New System.Drawing.Point(26, 148)
        Me.CambioLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CambioLabel.Name = "xCambio"
        Me.CambioLabel.Size = New System.Drawing.Size(108, 29)
        Me.CambioLabel.TabIndex = 16
        Me.CambioLabel.Text = "Cambio:"
        Me.CambioLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DeliveredLabel
        '
        Me.DeliveredLabel.AutoSize = True
        Me.DeliveredLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveredLabel.ForeColor = System.Drawing.Color.Gray
        Me.DeliveredLabel.Location = New System.Drawing.Point(26, 106)
        Me.DeliveredLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DeliveredLabel.Name = "xEntregado"
        Me.DeliveredLabel.Size = New System.Drawing.Size(139, 29)
        Me.DeliveredLabel.TabIndex = 15
        Me.DeliveredLabel.Text = "Entregado:"
        Me.DeliveredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImporteLabel
        '
        Me.ImporteLabel.AutoSize = True
        Me.ImporteLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteLabel.Location = New System.Drawing.Point(26, 64)
        Me.ImporteLabel.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.ImporteLabel.Name = "Label6"
        Me.ImporteLabel.Size = New System.Drawing.Size(108, 29)
        Me.ImporteLabel.TabIndex = 14
        Me.ImporteLabel.Text = "Importe:"
        Me.ImporteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChangeValueLabel
        '
        Me.ChangeValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeValueLabel.ForeColor = System.Drawing.Color.Gray
        Me.ChangeValueLabel.Location = New System.Drawing.Point(174, 148)
        Me.ChangeValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ChangeValueLabel.Name = "lblcambio"
        Me.ChangeValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.ChangeValueLabel.TabIndex = 13
        Me.ChangeValueLabel.Text = "XXX"
        Me.ChangeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DeliveredValueLabel
        '
        Me.DeliveredValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveredValueLabel.ForeColor = System.Drawing.Color.Gray
        Me.DeliveredValueLabel.Location = New System.Drawing.Point(174, 106)
        Me.DeliveredValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.DeliveredValueLabel.Name = "lblEntregado"
        Me.DeliveredValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.DeliveredValueLabel.TabIndex = 12
        Me.DeliveredValueLabel.Text = "XXX"
        Me.DeliveredValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImporteValueLabel
        '
        Me.ImporteValueLabel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteValueLabel.Location = New System.Drawing.Point(174, 64)
        Me.ImporteValueLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ImporteValueLabel.Name = "lblImporte"
        Me.ImporteValueLabel.Size = New System.Drawing.Size(126, 29)
        Me.ImporteValueLabel.TabIndex = 11
        Me.ImporteValueLabel.Text = "XXX"
        Me.ImporteValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(75, 13)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 58
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ok
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(427, 13)
        Me.AcceptButton.Name = "btnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 57
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'Calculator
        '
        Me.Calculator.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = True
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(401, 11)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(202, 236)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'DeliveredButton
        '
        Me.DeliveredButton.BackColor = System.Drawing.Color.Transparent
        Me.DeliveredButton.CausesValidation = False
        Me.DeliveredButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveredButton.Location = New System.Drawing.Point(317, 109)
        Me.DeliveredButton.Name = "btnEntregado"
        Me.DeliveredButton.Size = New System.Drawing.Size(48, 25)
        Me.DeliveredButton.TabIndex = 110
        Me.DeliveredButton.TabStop = False
        Me.DeliveredButton.Text = ". . ."
        Me.DeliveredButton.UseVisualStyleBackColor = False
        '
        'FormCobroEfectivoManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 334)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormCobroEfectivoManual"
        Me.Text = "xxx"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CambioLabel As Label
    Friend WithEvents DeliveredLabel As Label
    Friend WithEvents ImporteLabel As Label
    Friend WithEvents ChangeValueLabel As Label
    Friend WithEvents DeliveredValueLabel As Label
    Friend WithEvents ImporteValueLabel As Label
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents DeliveredButton As CapaUtil.TellaNoBotonClick
End Class
