Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DepositEntryForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.TerminalNameLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalCaptionLabel = New System.Windows.Forms.Label()
        Me.TurnLabel = New System.Windows.Forms.Label()
        Me.TurnCaptionLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaptionLabel = New System.Windows.Forms.Label()
        Me.CalculatorPanel = New System.Windows.Forms.Panel()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.AmountPanel = New System.Windows.Forms.Panel()
        Me.AmountLookupButton = New CapaUtil.TellaNoBotonClick()
        Me.DepositAmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.AmountCaptionLabel = New System.Windows.Forms.Label()
        Me.DrawerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.PanelPpal.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.CalculatorPanel.SuspendLayout()
        Me.AmountPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ButtonPanel)
        Me.PanelPpal.Controls.Add(Me.AmountPanel)
        Me.PanelPpal.Controls.Add(Me.CalculatorPanel)
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(706, 352)
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.TerminalNameLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalLabel)
        Me.HeaderPanel.Controls.Add(Me.TerminalCaptionLabel)
        Me.HeaderPanel.Controls.Add(Me.TurnLabel)
        Me.HeaderPanel.Controls.Add(Me.TurnCaptionLabel)
        Me.HeaderPanel.Controls.Add(Me.DateLabel)
        Me.HeaderPanel.Controls.Add(Me.DateCaptionLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(5, 5)
        Me.HeaderPanel.Name = "Panel3"
        Me.HeaderPanel.Size = New System.Drawing.Size(696, 43)
        Me.HeaderPanel.TabIndex = 33
        '
        'TerminalNameLabel
        '
        Me.TerminalNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalNameLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalNameLabel.Location = New System.Drawing.Point(442, 9)
        Me.TerminalNameLabel.Name = "NomTerminal"
        Me.TerminalNameLabel.Size = New System.Drawing.Size(237, 20)
        Me.TerminalNameLabel.TabIndex = 6
        Me.TerminalNameLabel.Text = "12345"
        Me.TerminalNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(382, 9)
        Me.TerminalLabel.Name = "Terminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(54, 20)
        Me.TerminalLabel.TabIndex = 5
        Me.TerminalLabel.Text = "12345"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminalCaptionLabel
        '
        Me.TerminalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaptionLabel.Location = New System.Drawing.Point(302, 9)
        Me.TerminalCaptionLabel.Name = "LblTerminal"
        Me.TerminalCaptionLabel.Size = New System.Drawing.Size(74, 20)
        Me.TerminalCaptionLabel.TabIndex = 4
        Me.TerminalCaptionLabel.Text = "TERMINAL"
        Me.TerminalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TurnLabel
        '
        Me.TurnLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TurnLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TurnLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnLabel.Location = New System.Drawing.Point(253, 9)
        Me.TurnLabel.Name = "Turno"
        Me.TurnLabel.Size = New System.Drawing.Size(33, 20)
        Me.TurnLabel.TabIndex = 3
        Me.TurnLabel.Text = "5"
        Me.TurnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TurnCaptionLabel
        '
        Me.TurnCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TurnCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnCaptionLabel.Location = New System.Drawing.Point(180, 9)
        Me.TurnCaptionLabel.Name = "LblTurno"
        Me.TurnCaptionLabel.Size = New System.Drawing.Size(67, 20)
        Me.TurnCaptionLabel.TabIndex = 2
        Me.TurnCaptionLabel.Text = "TURNO"
        Me.TurnCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(83, 9)
        Me.DateLabel.Name = "Fecha"
        Me.DateLabel.Size = New System.Drawing.Size(77, 20)
        Me.DateLabel.TabIndex = 1
        Me.DateLabel.Text = "99/99/9999"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateLabel.Value = "99/99/9999"
        Me.DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(10, 9)
        Me.DateCaptionLabel.Name = "LblFecha"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(67, 20)
        Me.DateCaptionLabel.TabIndex = 0
        Me.DateCaptionLabel.Text = "FECHA"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.BackColor = System.Drawing.Color.White
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Location = New System.Drawing.Point(395, 52)
        Me.CalculatorPanel.Name = "Panel2"
        Me.CalculatorPanel.Size = New System.Drawing.Size(306, 297)
        Me.CalculatorPanel.TabIndex = 37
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
        Me.Calculator.EstiloTeclas = CType(1, Byte)
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CType(0, Byte)
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(4, 4)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(296, 287)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'AmountPanel
        '
        Me.AmountPanel.BackColor = System.Drawing.Color.White
        Me.AmountPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountPanel.Controls.Add(Me.AmountLookupButton)
        Me.AmountPanel.Controls.Add(Me.DepositAmountLabel)
        Me.AmountPanel.Controls.Add(Me.AmountCaptionLabel)
        Me.AmountPanel.Location = New System.Drawing.Point(7, 52)
        Me.AmountPanel.Name = "Panel1"
        Me.AmountPanel.Size = New System.Drawing.Size(384, 239)
        Me.AmountPanel.TabIndex = 38
        '
        'AmountLookupButton
        '
        Me.AmountLookupButton.CausesValidation = False
        Me.AmountLookupButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLookupButton.Location = New System.Drawing.Point(313, 105)
        Me.AmountLookupButton.Name = "ImporteBuscar"
        Me.AmountLookupButton.Size = New System.Drawing.Size(47, 26)
        Me.AmountLookupButton.TabIndex = 63
        Me.AmountLookupButton.TabStop = False
        Me.AmountLookupButton.Text = ". . ."
        Me.AmountLookupButton.UseVisualStyleBackColor = True
        '
        'DepositAmountLabel
        '
        Me.DepositAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepositAmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositAmountLabel.Location = New System.Drawing.Point(198, 105)
        Me.DepositAmountLabel.Name = "ImporteDeposito"
        Me.DepositAmountLabel.Size = New System.Drawing.Size(109, 26)
        Me.DepositAmountLabel.TabIndex = 59
        Me.DepositAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DepositAmountLabel.Value = Nothing
        Me.DepositAmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DepositAmountLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'AmountCaptionLabel
        '
        Me.AmountCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountCaptionLabel.Location = New System.Drawing.Point(22, 105)
        Me.AmountCaptionLabel.Name = "LblImporte"
        Me.AmountCaptionLabel.Size = New System.Drawing.Size(170, 26)
        Me.AmountCaptionLabel.TabIndex = 8
        Me.AmountCaptionLabel.Text = "Importe Depósito / Cambio"
        Me.AmountCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DrawerButton
        '
        Me.DrawerButton.Appearance = Appearance7
        Me.DrawerButton.BackColor = System.Drawing.Color.Transparent
        Me.DrawerButton.ConHover = True
        Me.DrawerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DrawerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrawerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DrawerButton.Image = Nothing
        Me.DrawerButton.Location = New System.Drawing.Point(141, 12)
        Me.DrawerButton.Name = "Cajon"
        Me.DrawerButton.PressedAppearance = Appearance7
        Me.DrawerButton.Size = New System.Drawing.Size(106, 33)
        Me.DrawerButton.TabIndex = 64
        Me.DrawerButton.Text = "Cajón"
        Me.DrawerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DrawerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance4
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(262, 12)
        Me.AcceptButton.Name = "Funcion1"
        Me.AcceptButton.PressedAppearance = Appearance4
        Me.AcceptButton.Size = New System.Drawing.Size(106, 33)
        Me.AcceptButton.TabIndex = 62
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 12)
        Me.ExitButton.Name = "Funcion2"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(106, 33)
        Me.ExitButton.TabIndex = 61
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.DrawerButton)
        Me.ButtonPanel.Controls.Add(Me.AcceptButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(1, 294)
        Me.ButtonPanel.Name = "Panel4"
        Me.ButtonPanel.Size = New System.Drawing.Size(390, 58)
        Me.ButtonPanel.TabIndex = 39
        '
        'DepositEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 352)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvEntradaDeposito"
        Me.ShowInTaskbar = False
        Me.Text = "ENTRADA DEPÓSITO / CAMBIO"
        Me.PanelPpal.ResumeLayout(False)
        Me.HeaderPanel.ResumeLayout(False)
        Me.CalculatorPanel.ResumeLayout(False)
        Me.AmountPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents TerminalNameLabel As Label
    Friend WithEvents TerminalLabel As Label
    Friend WithEvents TerminalCaptionLabel As Label
    Friend WithEvents TurnLabel As Label
    Friend WithEvents TurnCaptionLabel As Label
    Friend WithEvents DateLabel As TellaNoLabelFormat
    Friend WithEvents DateCaptionLabel As Label
    Friend WithEvents CalculatorPanel As Panel
    Friend WithEvents Calculator As zCalculadora
    Friend WithEvents AmountPanel As Panel
    Friend WithEvents AmountCaptionLabel As Label
    Friend WithEvents DrawerButton As TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As TellaNoBotonSinFoco
    Friend WithEvents ExitButton As TellaNoBotonSinFoco
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents DepositAmountLabel As TellaNoLabelFormat
    Friend WithEvents AmountLookupButton As TellaNoBotonClick
End Class
