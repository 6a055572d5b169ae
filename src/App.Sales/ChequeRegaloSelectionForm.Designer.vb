<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChequeRegaloSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim BtnBorrar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnCancelar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BtnAceptar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.KeypadPanel = New System.Windows.Forms.Panel()
        Me.DeleteButton1 = New CapaUtil.TellaNoBotonClick()
        Me.ChequePanel3 = New System.Windows.Forms.Panel()
        Me.DeleteButton3 = New CapaUtil.TellaNoBotonClick()
        Me.ChequeNumberCaption3 = New System.Windows.Forms.Label()
        Me.ChequeNumberButton3 = New CapaUtil.TellaNoBotonClick()
        Me.ChequeNumberValue3 = New System.Windows.Forms.Label()
        Me.AmountValue3 = New CapaUtil.TellaNoLabelFormat()
        Me.ChequePanel2 = New System.Windows.Forms.Panel()
        Me.DeleteButton2 = New CapaUtil.TellaNoBotonClick()
        Me.ChequeNumberCaption2 = New System.Windows.Forms.Label()
        Me.ChequeNumberButton2 = New CapaUtil.TellaNoBotonClick()
        Me.ChequeNumberValue2 = New System.Windows.Forms.Label()
        Me.AmountValue2 = New CapaUtil.TellaNoLabelFormat()
        Me.DifferencePanel = New System.Windows.Forms.Panel()
        Me.CommentButton = New CapaUtil.TellaNoBotonClick()
        Me.CommentValue = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DifferenceCaption = New System.Windows.Forms.Label()
        Me.DifferenceValue = New CapaUtil.TellaNoLabelFormat()
        Me.AmountValue1 = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AmountValue = New CapaUtil.TellaNoLabelFormat()
        Me.ChequeNumberValue1 = New System.Windows.Forms.Label()
        Me.ChequeNumberCaption1 = New System.Windows.Forms.Label()
        Me.ChequeNumberButton1 = New CapaUtil.TellaNoBotonClick()
        Me.DeleteButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.KeypadPanel.SuspendLayout()
        Me.ChequePanel3.SuspendLayout()
        Me.ChequePanel2.SuspendLayout()
        Me.DifferencePanel.SuspendLayout()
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
        Me.PanelPpal.Controls.Add(Me.KeypadPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(770, 342)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.KeypadPanel, 0)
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
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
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
        'KeypadPanel
        '
        Me.KeypadPanel.BackColor = System.Drawing.Color.White
        Me.KeypadPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeypadPanel.Controls.Add(Me.DeleteButton1)
        Me.KeypadPanel.Controls.Add(Me.ChequePanel3)
        Me.KeypadPanel.Controls.Add(Me.ChequePanel2)
        Me.KeypadPanel.Controls.Add(Me.DifferencePanel)
        Me.KeypadPanel.Controls.Add(Me.AmountValue1)
        Me.KeypadPanel.Controls.Add(Me.Label2)
        Me.KeypadPanel.Controls.Add(Me.AmountValue)
        Me.KeypadPanel.Controls.Add(Me.ChequeNumberValue1)
        Me.KeypadPanel.Controls.Add(Me.ChequeNumberCaption1)
        Me.KeypadPanel.Controls.Add(Me.ChequeNumberButton1)
        Me.KeypadPanel.Location = New System.Drawing.Point(6, 12)
        Me.KeypadPanel.Name = "Panel5"
        Me.KeypadPanel.Size = New System.Drawing.Size(522, 249)
        Me.KeypadPanel.TabIndex = 68
        '
        'DeleteButton1
        '
        Me.DeleteButton1.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton1.CausesValidation = False
        Me.DeleteButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton1.Location = New System.Drawing.Point(343, 84)
        Me.DeleteButton1.Name = "BotonBorrar1"
        Me.DeleteButton1.Size = New System.Drawing.Size(30, 23)
        Me.DeleteButton1.TabIndex = 162
        Me.DeleteButton1.TabStop = False
        Me.DeleteButton1.Text = "X"
        Me.DeleteButton1.UseVisualStyleBackColor = False
        '
        'ChequePanel3
        '
        Me.ChequePanel3.Controls.Add(Me.DeleteButton3)
        Me.ChequePanel3.Controls.Add(Me.ChequeNumberCaption3)
        Me.ChequePanel3.Controls.Add(Me.ChequeNumberButton3)
        Me.ChequePanel3.Controls.Add(Me.ChequeNumberValue3)
        Me.ChequePanel3.Controls.Add(Me.AmountValue3)
        Me.ChequePanel3.Location = New System.Drawing.Point(36, 145)
        Me.ChequePanel3.Name = "PanelCheque3"
        Me.ChequePanel3.Size = New System.Drawing.Size(435, 37)
        Me.ChequePanel3.TabIndex = 159
        Me.ChequePanel3.Visible = False
        '
        'DeleteButton3
        '
        Me.DeleteButton3.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton3.CausesValidation = False
        Me.DeleteButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton3.Location = New System.Drawing.Point(307, 14)
        Me.DeleteButton3.Name = "BotonBorrar3"
        Me.DeleteButton3.Size = New System.Drawing.Size(30, 23)
        Me.DeleteButton3.TabIndex = 162
        Me.DeleteButton3.TabStop = False
        Me.DeleteButton3.Text = "X"
        Me.DeleteButton3.UseVisualStyleBackColor = False
        '
        'ChequeNumberCaption3
        '
        Me.ChequeNumberCaption3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberCaption3.Location = New System.Drawing.Point(0, 13)
        Me.ChequeNumberCaption3.Name = "LabelCh3"
        Me.ChequeNumberCaption3.Size = New System.Drawing.Size(180, 23)
        Me.ChequeNumberCaption3.TabIndex = 150
        Me.ChequeNumberCaption3.Text = "Número de Cheque Regalo 3"
        Me.ChequeNumberCaption3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChequeNumberButton3
        '
        Me.ChequeNumberButton3.BackColor = System.Drawing.Color.Transparent
        Me.ChequeNumberButton3.CausesValidation = False
        Me.ChequeNumberButton3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberButton3.Location = New System.Drawing.Point(256, 13)
        Me.ChequeNumberButton3.Name = "BtnNumero3"
        Me.ChequeNumberButton3.Size = New System.Drawing.Size(40, 23)
        Me.ChequeNumberButton3.TabIndex = 151
        Me.ChequeNumberButton3.TabStop = False
        Me.ChequeNumberButton3.Text = ". . ."
        Me.ChequeNumberButton3.UseVisualStyleBackColor = False
        '
        'ChequeNumberValue3
        '
        Me.ChequeNumberValue3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChequeNumberValue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequeNumberValue3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberValue3.Location = New System.Drawing.Point(182, 13)
        Me.ChequeNumberValue3.Name = "LblNumero3"
        Me.ChequeNumberValue3.Size = New System.Drawing.Size(69, 23)
        Me.ChequeNumberValue3.TabIndex = 152
        Me.ChequeNumberValue3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountValue3
        '
        Me.AmountValue3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValue3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValue3.Location = New System.Drawing.Point(359, 13)
        Me.AmountValue3.Name = "LblImporte3"
        Me.AmountValue3.Size = New System.Drawing.Size(73, 23)
        Me.AmountValue3.TabIndex = 153
        Me.AmountValue3.Text = "88,00 €"
        Me.AmountValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue3.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.AmountValue3.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.AmountValue3.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValue3.VerMoneda = True
        '
        'ChequePanel2
        '
        Me.ChequePanel2.Controls.Add(Me.DeleteButton2)
        Me.ChequePanel2.Controls.Add(Me.ChequeNumberCaption2)
        Me.ChequePanel2.Controls.Add(Me.ChequeNumberButton2)
        Me.ChequePanel2.Controls.Add(Me.ChequeNumberValue2)
        Me.ChequePanel2.Controls.Add(Me.AmountValue2)
        Me.ChequePanel2.Location = New System.Drawing.Point(36, 108)
        Me.ChequePanel2.Name = "PanelCheque2"
        Me.ChequePanel2.Size = New System.Drawing.Size(435, 37)
        Me.ChequePanel2.TabIndex = 158
        Me.ChequePanel2.Visible = False
        '
        'DeleteButton2
        '
        Me.DeleteButton2.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton2.CausesValidation = False
        Me.DeleteButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton2.Location = New System.Drawing.Point(307, 13)
        Me.DeleteButton2.Name = "BotonBorrar2"
        Me.DeleteButton2.Size = New System.Drawing.Size(30, 23)
        Me.DeleteButton2.TabIndex = 161
        Me.DeleteButton2.TabStop = False
        Me.DeleteButton2.Text = "X"
        Me.DeleteButton2.UseVisualStyleBackColor = False
        '
        'ChequeNumberCaption2
        '
        Me.ChequeNumberCaption2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberCaption2.Location = New System.Drawing.Point(0, 13)
        Me.ChequeNumberCaption2.Name = "LabelCh2"
        Me.ChequeNumberCaption2.Size = New System.Drawing.Size(180, 23)
        Me.ChequeNumberCaption2.TabIndex = 146
        Me.ChequeNumberCaption2.Text = "Número de Cheque Regalo 2"
        Me.ChequeNumberCaption2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChequeNumberButton2
        '
        Me.ChequeNumberButton2.BackColor = System.Drawing.Color.Transparent
        Me.ChequeNumberButton2.CausesValidation = False
        Me.ChequeNumberButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberButton2.Location = New System.Drawing.Point(256, 13)
        Me.ChequeNumberButton2.Name = "BtnNumero2"
        Me.ChequeNumberButton2.Size = New System.Drawing.Size(40, 23)
        Me.ChequeNumberButton2.TabIndex = 147
        Me.ChequeNumberButton2.TabStop = False
        Me.ChequeNumberButton2.Text = ". . ."
        Me.ChequeNumberButton2.UseVisualStyleBackColor = False
        '
        'ChequeNumberValue2
        '
        Me.ChequeNumberValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChequeNumberValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequeNumberValue2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberValue2.Location = New System.Drawing.Point(182, 13)
        Me.ChequeNumberValue2.Name = "LblNumero2"
        Me.ChequeNumberValue2.Size = New System.Drawing.Size(69, 23)
        Me.ChequeNumberValue2.TabIndex = 148
        Me.ChequeNumberValue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountValue2
        '
        Me.AmountValue2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValue2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValue2.Location = New System.Drawing.Point(359, 13)
        Me.AmountValue2.Name = "LblImporte2"
        Me.AmountValue2.Size = New System.Drawing.Size(73, 23)
        Me.AmountValue2.TabIndex = 149
        Me.AmountValue2.Text = "88,00 €"
        Me.AmountValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue2.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.AmountValue2.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.AmountValue2.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValue2.VerMoneda = True
        '
        'DifferencePanel
        '
        Me.DifferencePanel.Controls.Add(Me.CommentButton)
        Me.DifferencePanel.Controls.Add(Me.CommentValue)
        Me.DifferencePanel.Controls.Add(Me.Label3)
        Me.DifferencePanel.Controls.Add(Me.DifferenceCaption)
        Me.DifferencePanel.Controls.Add(Me.DifferenceValue)
        Me.DifferencePanel.Location = New System.Drawing.Point(36, 145)
        Me.DifferencePanel.Name = "PanelDiferencia"
        Me.DifferencePanel.Size = New System.Drawing.Size(435, 94)
        Me.DifferencePanel.TabIndex = 156
        Me.DifferencePanel.Visible = False
        '
        'CommentButton
        '
        Me.CommentButton.BackColor = System.Drawing.Color.Transparent
        Me.CommentButton.CausesValidation = False
        Me.CommentButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentButton.Location = New System.Drawing.Point(392, 66)
        Me.CommentButton.Name = "BtnComentario"
        Me.CommentButton.Size = New System.Drawing.Size(40, 23)
        Me.CommentButton.TabIndex = 158
        Me.CommentButton.TabStop = False
        Me.CommentButton.Text = ". . ."
        Me.CommentButton.UseVisualStyleBackColor = False
        '
        'CommentValue
        '
        Me.CommentValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CommentValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommentValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentValue.Location = New System.Drawing.Point(94, 66)
        Me.CommentValue.Name = "LblComentario"
        Me.CommentValue.Size = New System.Drawing.Size(292, 23)
        Me.CommentValue.TabIndex = 157
        Me.CommentValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(0, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 23)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "Comentario"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DifferenceCaption
        '
        Me.DifferenceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceCaption.ForeColor = System.Drawing.Color.Navy
        Me.DifferenceCaption.Location = New System.Drawing.Point(0, 40)
        Me.DifferenceCaption.Name = "LabelDif"
        Me.DifferenceCaption.Size = New System.Drawing.Size(337, 23)
        Me.DifferenceCaption.TabIndex = 155
        Me.DifferenceCaption.Text = "Cheque Regalo Diferencia"
        Me.DifferenceCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DifferenceValue
        '
        Me.DifferenceValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DifferenceValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DifferenceValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceValue.ForeColor = System.Drawing.Color.Navy
        Me.DifferenceValue.Location = New System.Drawing.Point(359, 40)
        Me.DifferenceValue.Name = "LblDiferencia"
        Me.DifferenceValue.Size = New System.Drawing.Size(73, 23)
        Me.DifferenceValue.TabIndex = 154
        Me.DifferenceValue.Text = "88,00 €"
        Me.DifferenceValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DifferenceValue.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.DifferenceValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.DifferenceValue.VerFechaLimite = New Date(CType(0, Long))
        Me.DifferenceValue.VerMoneda = True
        '
        'AmountValue1
        '
        Me.AmountValue1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValue1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValue1.Location = New System.Drawing.Point(395, 84)
        Me.AmountValue1.Name = "LblImporte1"
        Me.AmountValue1.Size = New System.Drawing.Size(73, 23)
        Me.AmountValue1.TabIndex = 145
        Me.AmountValue1.Text = "88,00 €"
        Me.AmountValue1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue1.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.AmountValue1.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.AmountValue1.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValue1.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 23)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Importe del pago"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AmountValue
        '
        Me.AmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountValue.Location = New System.Drawing.Point(395, 32)
        Me.AmountValue.Name = "LblImporte"
        Me.AmountValue.Size = New System.Drawing.Size(73, 23)
        Me.AmountValue.TabIndex = 143
        Me.AmountValue.Text = "88,00 €"
        Me.AmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountValue.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.AmountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Porcentaje
        Me.AmountValue.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountValue.VerMoneda = True
        '
        'ChequeNumberValue1
        '
        Me.ChequeNumberValue1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChequeNumberValue1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChequeNumberValue1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberValue1.Location = New System.Drawing.Point(218, 84)
        Me.ChequeNumberValue1.Name = "LblNumero1"
        Me.ChequeNumberValue1.Size = New System.Drawing.Size(69, 23)
        Me.ChequeNumberValue1.TabIndex = 137
        Me.ChequeNumberValue1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChequeNumberCaption1
        '
        Me.ChequeNumberCaption1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberCaption1.Location = New System.Drawing.Point(35, 84)
        Me.ChequeNumberCaption1.Name = "LabelCh1"
        Me.ChequeNumberCaption1.Size = New System.Drawing.Size(180, 23)
        Me.ChequeNumberCaption1.TabIndex = 122
        Me.ChequeNumberCaption1.Text = "Número de Cheque Regalo"
        Me.ChequeNumberCaption1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChequeNumberButton1
        '
        Me.ChequeNumberButton1.BackColor = System.Drawing.Color.Transparent
        Me.ChequeNumberButton1.CausesValidation = False
        Me.ChequeNumberButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChequeNumberButton1.Location = New System.Drawing.Point(292, 84)
        Me.ChequeNumberButton1.Name = "BtnNumero1"
        Me.ChequeNumberButton1.Size = New System.Drawing.Size(40, 23)
        Me.ChequeNumberButton1.TabIndex = 123
        Me.ChequeNumberButton1.TabStop = False
        Me.ChequeNumberButton1.Text = ". . ."
        Me.ChequeNumberButton1.UseVisualStyleBackColor = False
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Appearance = CType(BtnBorrar, Infragistics.Win.AppearanceBase)
        Me.DeleteButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteButton.ConHover = True
        Me.DeleteButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.DeleteButton.Image = Nothing
        Me.DeleteButton.Location = New System.Drawing.Point(319, 13)
        Me.DeleteButton.Name = "BtnBorrar"
        Me.DeleteButton.PressedAppearance = CType(BtnBorrar, Infragistics.Win.AppearanceBase)
        Me.DeleteButton.Size = New System.Drawing.Size(131, 40)
        Me.DeleteButton.TabIndex = 57
        Me.DeleteButton.Text = "Borrar"
        Me.DeleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = CType(BtnCancelar, Infragistics.Win.AppearanceBase)
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(51, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = CType(BtnCancelar, Infragistics.Win.AppearanceBase)
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = CType(BtnAceptar, Infragistics.Win.AppearanceBase)
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(587, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = CType(BtnAceptar, Infragistics.Win.AppearanceBase)
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ChequeRegaloSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 342)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvChequeRegaloLectura"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE CHEQUE REGALO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.KeypadPanel.ResumeLayout(False)
        Me.ChequePanel3.ResumeLayout(False)
        Me.ChequePanel2.ResumeLayout(False)
        Me.DifferencePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents KeypadPanel As System.Windows.Forms.Panel
    Friend WithEvents ChequeNumberCaption1 As System.Windows.Forms.Label
    Friend WithEvents ChequeNumberButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeleteButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ChequeNumberValue1 As System.Windows.Forms.Label
    Friend WithEvents AmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AmountValue1 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DifferenceCaption As System.Windows.Forms.Label
    Friend WithEvents DifferenceValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AmountValue3 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ChequeNumberValue3 As System.Windows.Forms.Label
    Friend WithEvents ChequeNumberCaption3 As System.Windows.Forms.Label
    Friend WithEvents ChequeNumberButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents AmountValue2 As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ChequeNumberValue2 As System.Windows.Forms.Label
    Friend WithEvents ChequeNumberCaption2 As System.Windows.Forms.Label
    Friend WithEvents ChequeNumberButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ChequePanel3 As System.Windows.Forms.Panel
    Friend WithEvents ChequePanel2 As System.Windows.Forms.Panel
    Friend WithEvents DifferencePanel As System.Windows.Forms.Panel
    Friend WithEvents DeleteButton1 As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeleteButton3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeleteButton2 As CapaUtil.TellaNoBotonClick
    Friend WithEvents CommentButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CommentValue As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
