<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GiftChequeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de formularios Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.ChequePanel = New System.Windows.Forms.Panel()
        Me.ClearChequeButton = New CapaUtil.TellaNoBotonClick()
        Me.ChequeAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PaymentAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ChequeNumberLabel = New System.Windows.Forms.Label()
        Me.ChequeLabel = New System.Windows.Forms.Label()
        Me.ChequeNumberButton = New CapaUtil.TellaNoBotonClick()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ChequePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.DeleteButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 273)
        Me.PanelPie.Size = New System.Drawing.Size(770, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ChequePanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(770, 342)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ChequePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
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
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(539, 12)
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
        'ChequePanel
        '
        Me.ChequePanel.BackColor = System.Drawing.Color.White
        Me.ChequePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequePanel.Controls.Add(Me.ClearChequeButton)
        Me.ChequePanel.Controls.Add(Me.ChequeAmountLabel)
        Me.ChequePanel.Controls.Add(Me.Label2)
        Me.ChequePanel.Controls.Add(Me.PaymentAmountLabel)
        Me.ChequePanel.Controls.Add(Me.ChequeNumberLabel)
        Me.ChequePanel.Controls.Add(Me.ChequeLabel)
        Me.ChequePanel.Controls.Add(Me.ChequeNumberButton)
        Me.ChequePanel.Location = New System.Drawing.Point(6, 12)
        Me.ChequePanel.Name = "Panel5"
        Me.ChequePanel.Size = New System.Drawing.Size(522, 249)
        Me.ChequePanel.TabIndex = 68
        '
        'ClearChequeButton
        '
        Me.ClearChequeButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearChequeButton.CausesValidation = False
        Me.ClearChequeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearChequeButton.Location = New System.Drawing.Point(343, 132)
        Me.ClearChequeButton.Name = "BotonBorrarCheque"
        Me.ClearChequeButton.Size = New System.Drawing.Size(30, 23)
        Me.ClearChequeButton.TabIndex = 162
        Me.ClearChequeButton.TabStop = False
        Me.ClearChequeButton.Text = "X"
        Me.ClearChequeButton.UseVisualStyleBackColor = False
        '
        'ChequeAmountLabel
        '
        Me.ChequeAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChequeAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequeAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeAmountLabel.Location = New System.Drawing.Point(395, 132)
        Me.ChequeAmountLabel.Name = "LblImporteCheque"
        Me.ChequeAmountLabel.Size = New System.Drawing.Size(73, 23)
        Me.ChequeAmountLabel.TabIndex = 145
        Me.ChequeAmountLabel.Text = "88,00 €"
        Me.ChequeAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChequeAmountLabel.Value = CType(88, Decimal)
        Me.ChequeAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ChequeAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.ChequeAmountLabel.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 23)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Importe del pago"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaymentAmountLabel
        '
        Me.PaymentAmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentAmountLabel.Location = New System.Drawing.Point(395, 55)
        Me.PaymentAmountLabel.Name = "LblImportePago"
        Me.PaymentAmountLabel.Size = New System.Drawing.Size(73, 23)
        Me.PaymentAmountLabel.TabIndex = 143
        Me.PaymentAmountLabel.Text = "88,00 €"
        Me.PaymentAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaymentAmountLabel.Value = CType(88, Decimal)
        Me.PaymentAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.PaymentAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.PaymentAmountLabel.VerMoneda = True
        '
        'ChequeNumberLabel
        '
        Me.ChequeNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChequeNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequeNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberLabel.Location = New System.Drawing.Point(218, 132)
        Me.ChequeNumberLabel.Name = "LblNumeroCheque"
        Me.ChequeNumberLabel.Size = New System.Drawing.Size(69, 23)
        Me.ChequeNumberLabel.TabIndex = 137
        Me.ChequeNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChequeLabel
        '
        Me.ChequeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeLabel.Location = New System.Drawing.Point(35, 132)
        Me.ChequeLabel.Name = "LabelCh"
        Me.ChequeLabel.Size = New System.Drawing.Size(180, 23)
        Me.ChequeLabel.TabIndex = 122
        Me.ChequeLabel.Text = "Número de Cheque Regalo"
        Me.ChequeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChequeNumberButton
        '
        Me.ChequeNumberButton.BackColor = System.Drawing.Color.Transparent
        Me.ChequeNumberButton.CausesValidation = False
        Me.ChequeNumberButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberButton.Location = New System.Drawing.Point(292, 132)
        Me.ChequeNumberButton.Name = "BtnNumeroCheque"
        Me.ChequeNumberButton.Size = New System.Drawing.Size(40, 23)
        Me.ChequeNumberButton.TabIndex = 123
        Me.ChequeNumberButton.TabStop = False
        Me.ChequeNumberButton.Text = ". . ."
        Me.ChequeNumberButton.UseVisualStyleBackColor = False
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Appearance = Appearance43
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Borrar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(319, 13)
        Me.DeleteButton.Name = "BtnBorrar"
        Me.DeleteButton.PressedAppearance = Appearance43
        Me.DeleteButton.Size = New System.Drawing.Size(131, 40)
        Me.DeleteButton.TabIndex = 57
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance44
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(51, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance44
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance45
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(587, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance45
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'GiftChequeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 342)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvChequeRegaloLecturaSimple"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE CHEQUE REGALO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ChequePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents ChequePanel As Panel
    Friend WithEvents ChequeLabel As Label
    Friend WithEvents ChequeNumberButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChequeNumberLabel As Label
    Friend WithEvents PaymentAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As Label
    Friend WithEvents ChequeAmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearChequeButton As CapaUtil.TellaNoBotonClick
End Class
