<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashCountForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelInputArea As Panel
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents PromptLabel As Label
    Friend WithEvents BrowseButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PaymentTypeLabel As Label
    Friend WithEvents CalculatorPad As CapaUtil.zCalculadora
    Friend WithEvents FooterPanel As Panel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelInputArea = New System.Windows.Forms.Panel()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PaymentTypeLabel = New System.Windows.Forms.Label()
        Me.BrowseButton = New CapaUtil.TellaNoBotonClick()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.PromptLabel = New System.Windows.Forms.Label()
        Me.CalculatorPad = New CapaUtil.zCalculadora()
        Me.PanelPpal.SuspendLayout()
        Me.PanelInputArea.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelInputArea)
        Me.PanelPpal.Size = New System.Drawing.Size(598, 274)
        '
        'PanelInputArea
        '
        Me.PanelInputArea.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelInputArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelInputArea.Controls.Add(Me.FooterPanel)
        Me.PanelInputArea.Controls.Add(Me.PaymentTypeLabel)
        Me.PanelInputArea.Controls.Add(Me.BrowseButton)
        Me.PanelInputArea.Controls.Add(Me.AmountLabel)
        Me.PanelInputArea.Controls.Add(Me.PromptLabel)
        Me.PanelInputArea.Controls.Add(Me.CalculatorPad)
        Me.PanelInputArea.Location = New System.Drawing.Point(6, 6)
        Me.PanelInputArea.Name = "Panel2"
        Me.PanelInputArea.Size = New System.Drawing.Size(585, 261)
        Me.PanelInputArea.TabIndex = 1
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FooterPanel.Controls.Add(Me.AcceptButton)
        Me.FooterPanel.Location = New System.Drawing.Point(-1, 189)
        Me.FooterPanel.Name = "Panel1"
        Me.FooterPanel.Size = New System.Drawing.Size(290, 71)
        Me.FooterPanel.TabIndex = 9
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(83, 17)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(125, 36)
        Me.AcceptButton.TabIndex = 5
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PaymentTypeLabel
        '
        Me.PaymentTypeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentTypeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentTypeLabel.ForeColor = System.Drawing.Color.Maroon
        Me.PaymentTypeLabel.Location = New System.Drawing.Point(19, 94)
        Me.PaymentTypeLabel.Name = "Label3"
        Me.PaymentTypeLabel.Size = New System.Drawing.Size(263, 26)
        Me.PaymentTypeLabel.TabIndex = 7
        Me.PaymentTypeLabel.Text = "CONTADO"
        Me.PaymentTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BrowseButton
        '
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.CausesValidation = False
        Me.BrowseButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(179, 128)
        Me.BrowseButton.Name = "Boton"
        Me.BrowseButton.Size = New System.Drawing.Size(56, 27)
        Me.BrowseButton.TabIndex = 4
        Me.BrowseButton.TabStop = False
        Me.BrowseButton.Text = ". . ."
        Me.BrowseButton.UseVisualStyleBackColor = False
        '
        'AmountLabel
        '
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(70, 128)
        Me.AmountLabel.Name = "ImporteFP"
        Me.AmountLabel.Size = New System.Drawing.Size(103, 27)
        Me.AmountLabel.TabIndex = 3
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AmountLabel.Value = Nothing
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'PromptLabel
        '
        Me.PromptLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PromptLabel.Location = New System.Drawing.Point(11, 43)
        Me.PromptLabel.Name = "Label2"
        Me.PromptLabel.Size = New System.Drawing.Size(278, 26)
        Me.PromptLabel.TabIndex = 2
        Me.PromptLabel.Text = "INTRODUZCA EL IMPORTE"
        Me.PromptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalculatorPad
        '
        Me.CalculatorPad.AnguloGradienteTeclas = 40.0!
        Me.CalculatorPad.BackColor = System.Drawing.Color.Black
        Me.CalculatorPad.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.CalculatorPad.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorPad.BordeExternoTeclas = 3
        Me.CalculatorPad.BordeInternoTeclas = 2
        Me.CalculatorPad.BorderColor = System.Drawing.Color.Black
        Me.CalculatorPad.BorderRadius = 0
        Me.CalculatorPad.BorderSize = 1
        Me.CalculatorPad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPad.CerosALaIzquierda = False
        Me.CalculatorPad.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.CalculatorPad.ColorTexto = System.Drawing.Color.Empty
        Me.CalculatorPad.EnabledTeclas = True
        Me.CalculatorPad.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorPad.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorPad.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.CalculatorPad.LabCal = ""
        Me.CalculatorPad.Location = New System.Drawing.Point(298, 6)
        Me.CalculatorPad.MargenDer = 3
        Me.CalculatorPad.MargenInf = 4
        Me.CalculatorPad.MargenIzq = 3
        Me.CalculatorPad.MargenSup = 3
        Me.CalculatorPad.Name = "Calcul"
        Me.CalculatorPad.PantallaHeight = 25
        Me.CalculatorPad.PantallaVisible = True
        Me.CalculatorPad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorPad.RadioTeclas = 4
        Me.CalculatorPad.SeparacionVerBtn = 0
        Me.CalculatorPad.SeparacionVerPant = 5
        Me.CalculatorPad.SeperacionHorBtn = 0
        Me.CalculatorPad.Size = New System.Drawing.Size(279, 247)
        Me.CalculatorPad.TabIndex = 0
        Me.CalculatorPad.TabStop = False
        Me.CalculatorPad.TamanyoSombraTeclas = 2
        '
        'zFormSubMenuInformesDos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(598, 274)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "zFormSubMenuInformesDos"
        Me.ShowInTaskbar = False
        Me.Text = "ARQUEOS EXISTENTES EN CAJA"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelInputArea.ResumeLayout(False)
        Me.FooterPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
