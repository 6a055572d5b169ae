<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmitirChequeRegaloForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        MyBase.Dispose(disposing)

    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ButtonExit = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonIssueCheck = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelFields = New System.Windows.Forms.Panel()
        Me.ButtonComment = New CapaUtil.TellaNoBotonClick()
        Me.CommentLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PaymentMethodLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonPaymentMethod = New CapaUtil.TellaNoBotonClick()
        Me.PaymentMethodDescriptionLabel = New System.Windows.Forms.Label()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonAmount = New CapaUtil.TellaNoBotonClick()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelFields.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ButtonExit)
        Me.PanelPie.Controls.Add(Me.ButtonIssueCheck)
        Me.PanelPie.Location = New System.Drawing.Point(0, 283)
        Me.PanelPie.Size = New System.Drawing.Size(830, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelFields)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(830, 352)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelFields, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.Appearance = Appearance1
        Me.ButtonExit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonExit.ConHover = True
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ButtonExit.Image = Nothing
        Me.ButtonExit.Location = New System.Drawing.Point(140, 13)
        Me.ButtonExit.Name = "BtnSalir"
        Me.ButtonExit.PressedAppearance = Appearance1
        Me.ButtonExit.Size = New System.Drawing.Size(131, 40)
        Me.ButtonExit.TabIndex = 56
        Me.ButtonExit.Text = "Salir"
        Me.ButtonExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonExit.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ButtonIssueCheck
        '
        Me.ButtonIssueCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonIssueCheck.Appearance = Appearance2
        Me.ButtonIssueCheck.BackColor = System.Drawing.Color.Transparent
        Me.ButtonIssueCheck.ConHover = True
        Me.ButtonIssueCheck.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonIssueCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIssueCheck.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ButtonIssueCheck.Image = Nothing
        Me.ButtonIssueCheck.Location = New System.Drawing.Point(557, 13)
        Me.ButtonIssueCheck.Name = "BtnAceptar"
        Me.ButtonIssueCheck.PressedAppearance = Appearance2
        Me.ButtonIssueCheck.Size = New System.Drawing.Size(131, 40)
        Me.ButtonIssueCheck.TabIndex = 55
        Me.ButtonIssueCheck.Text = "Emitir Cheque"
        Me.ButtonIssueCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButtonIssueCheck.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PanelFields
        '
        Me.PanelFields.BackColor = System.Drawing.Color.White
        Me.PanelFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFields.Controls.Add(Me.ButtonComment)
        Me.PanelFields.Controls.Add(Me.CommentLabel)
        Me.PanelFields.Controls.Add(Me.Label2)
        Me.PanelFields.Controls.Add(Me.PaymentMethodLabel)
        Me.PanelFields.Controls.Add(Me.Label6)
        Me.PanelFields.Controls.Add(Me.ButtonPaymentMethod)
        Me.PanelFields.Controls.Add(Me.PaymentMethodDescriptionLabel)
        Me.PanelFields.Controls.Add(Me.AmountLabel)
        Me.PanelFields.Controls.Add(Me.Label3)
        Me.PanelFields.Controls.Add(Me.ButtonAmount)
        Me.PanelFields.Location = New System.Drawing.Point(6, 7)
        Me.PanelFields.Name = "Panel5"
        Me.PanelFields.Size = New System.Drawing.Size(582, 268)
        Me.PanelFields.TabIndex = 73
        '
        'ButtonComment
        '
        Me.ButtonComment.BackColor = System.Drawing.Color.Transparent
        Me.ButtonComment.CausesValidation = False
        Me.ButtonComment.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonComment.Location = New System.Drawing.Point(499, 170)
        Me.ButtonComment.Name = "BtnComentario"
        Me.ButtonComment.Size = New System.Drawing.Size(40, 23)
        Me.ButtonComment.TabIndex = 149
        Me.ButtonComment.TabStop = False
        Me.ButtonComment.Text = ". . ."
        Me.ButtonComment.UseVisualStyleBackColor = False
        '
        'CommentLabel
        '
        Me.CommentLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CommentLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentLabel.Location = New System.Drawing.Point(182, 170)
        Me.CommentLabel.Name = "LblComentario"
        Me.CommentLabel.Size = New System.Drawing.Size(311, 23)
        Me.CommentLabel.TabIndex = 148
        Me.CommentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 23)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "Comentario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaymentMethodLabel
        '
        Me.PaymentMethodLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodLabel.Location = New System.Drawing.Point(182, 122)
        Me.PaymentMethodLabel.Name = "LblFP"
        Me.PaymentMethodLabel.Size = New System.Drawing.Size(58, 23)
        Me.PaymentMethodLabel.TabIndex = 146
        Me.PaymentMethodLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 23)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "Forma de Pago"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonPaymentMethod
        '
        Me.ButtonPaymentMethod.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPaymentMethod.CausesValidation = False
        Me.ButtonPaymentMethod.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPaymentMethod.Location = New System.Drawing.Point(245, 122)
        Me.ButtonPaymentMethod.Name = "BtnFP"
        Me.ButtonPaymentMethod.Size = New System.Drawing.Size(40, 23)
        Me.ButtonPaymentMethod.TabIndex = 144
        Me.ButtonPaymentMethod.TabStop = False
        Me.ButtonPaymentMethod.Text = ". . ."
        Me.ButtonPaymentMethod.UseVisualStyleBackColor = False
        '
        'PaymentMethodDescriptionLabel
        '
        Me.PaymentMethodDescriptionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentMethodDescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentMethodDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentMethodDescriptionLabel.Location = New System.Drawing.Point(290, 122)
        Me.PaymentMethodDescriptionLabel.Name = "LblDescFP"
        Me.PaymentMethodDescriptionLabel.Size = New System.Drawing.Size(249, 23)
        Me.PaymentMethodDescriptionLabel.TabIndex = 143
        Me.PaymentMethodDescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountLabel
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(182, 74)
        Me.AmountLabel.Name = "LblImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(103, 23)
        Me.AmountLabel.TabIndex = 142
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = Nothing
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 23)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "Importe del Cheque"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAmount
        '
        Me.ButtonAmount.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAmount.CausesValidation = False
        Me.ButtonAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAmount.Location = New System.Drawing.Point(290, 74)
        Me.ButtonAmount.Name = "BtnImporte"
        Me.ButtonAmount.Size = New System.Drawing.Size(40, 23)
        Me.ButtonAmount.TabIndex = 123
        Me.ButtonAmount.TabStop = False
        Me.ButtonAmount.Text = ". . ."
        Me.ButtonAmount.UseVisualStyleBackColor = False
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
        Me.Calculator.Location = New System.Drawing.Point(599, 7)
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
        Me.Calculator.Size = New System.Drawing.Size(225, 268)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'EmitirChequeRegaloForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 352)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvChequeRegaloEmitir"
        Me.ShowInTaskbar = False
        Me.Text = "EMISIÓN DE CHEQUE REGALO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelFields.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

	Friend WithEvents ButtonExit As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents ButtonIssueCheck As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents PanelFields As System.Windows.Forms.Panel
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents ButtonAmount As CapaUtil.TellaNoBotonClick
	Friend WithEvents Calculator As CapaUtil.zCalculadora
	Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
	Friend WithEvents PaymentMethodLabel As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents ButtonPaymentMethod As CapaUtil.TellaNoBotonClick
	Friend WithEvents PaymentMethodDescriptionLabel As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents ButtonComment As CapaUtil.TellaNoBotonClick
	Friend WithEvents CommentLabel As System.Windows.Forms.Label
End Class
