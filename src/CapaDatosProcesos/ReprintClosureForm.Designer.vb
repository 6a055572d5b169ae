<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReprintClosureForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.PrintShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.SearchShiftButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick()
        Me.ShiftLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalCaption = New System.Windows.Forms.Label()
        Me.DateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateCaption = New System.Windows.Forms.Label()
        Me.ShiftCaption = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintDayButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintDayButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.PrintShiftButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 262)
        Me.PanelPie.Size = New System.Drawing.Size(614, 77)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.InfoPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(614, 339)
        Me.PanelPpal.Controls.SetChildIndex(Me.InfoPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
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
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(5, 5)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Margin = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(210, 252)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'PrintShiftButton
        '
        Me.PrintShiftButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintShiftButton.Appearance = Appearance1
        Me.PrintShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintShiftButton.ConHover = True
        Me.PrintShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintShiftButton.Image = Nothing
        Me.PrintShiftButton.Location = New System.Drawing.Point(312, 14)
        Me.PrintShiftButton.Name = "BtnImprimirTurno"
        Me.PrintShiftButton.PressedAppearance = Appearance1
        Me.PrintShiftButton.Size = New System.Drawing.Size(136, 46)
        Me.PrintShiftButton.TabIndex = 7
        Me.PrintShiftButton.Text = "Imprimir Turno"
        Me.PrintShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(10, 14)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(136, 46)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.SearchShiftButton)
        Me.InfoPanel.Controls.Add(Me.SearchDateButton)
        Me.InfoPanel.Controls.Add(Me.ShiftLabel)
        Me.InfoPanel.Controls.Add(Me.SearchTerminalButton)
        Me.InfoPanel.Controls.Add(Me.TerminalLabel)
        Me.InfoPanel.Controls.Add(Me.TerminalCaption)
        Me.InfoPanel.Controls.Add(Me.DateLabel)
        Me.InfoPanel.Controls.Add(Me.DateCaption)
        Me.InfoPanel.Controls.Add(Me.ShiftCaption)
        Me.InfoPanel.Location = New System.Drawing.Point(220, 5)
        Me.InfoPanel.Name = "Panel7"
        Me.InfoPanel.Size = New System.Drawing.Size(389, 252)
        Me.InfoPanel.TabIndex = 38
        '
        'SearchShiftButton
        '
        Me.SearchShiftButton.CausesValidation = False
        Me.SearchShiftButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchShiftButton.Location = New System.Drawing.Point(312, 153)
        Me.SearchShiftButton.Name = "BuscarTurnos"
        Me.SearchShiftButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchShiftButton.TabIndex = 424
        Me.SearchShiftButton.TabStop = False
        Me.SearchShiftButton.Text = ". . ."
        Me.SearchShiftButton.UseVisualStyleBackColor = True
        '
        'SearchDateButton
        '
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(312, 103)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchDateButton.TabIndex = 423
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Text = ". . ."
        Me.SearchDateButton.UseVisualStyleBackColor = True
        '
        'ShiftLabel
        '
        Me.ShiftLabel.BackColor = System.Drawing.Color.White
        Me.ShiftLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(161, 155)
        Me.ShiftLabel.Name = "Turno"
        Me.ShiftLabel.Size = New System.Drawing.Size(127, 31)
        Me.ShiftLabel.TabIndex = 421
        Me.ShiftLabel.Text = "1"
        Me.ShiftLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShiftLabel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ShiftLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.Location = New System.Drawing.Point(312, 56)
        Me.SearchTerminalButton.Name = "BuscarTerminal"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchTerminalButton.TabIndex = 418
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Text = ". . ."
        Me.SearchTerminalButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.White
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(160, 56)
        Me.TerminalLabel.Name = "Terminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(127, 31)
        Me.TerminalLabel.TabIndex = 420
        Me.TerminalLabel.Text = "1"
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalLabel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TerminalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalCaption
        '
        Me.TerminalCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalCaption.Location = New System.Drawing.Point(15, 62)
        Me.TerminalCaption.Name = "Label1"
        Me.TerminalCaption.Size = New System.Drawing.Size(139, 18)
        Me.TerminalCaption.TabIndex = 415
        Me.TerminalCaption.Text = "Nº DE TERMINAL"
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.White
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(160, 105)
        Me.DateLabel.Name = "Fecha"
        Me.DateLabel.Size = New System.Drawing.Size(127, 31)
        Me.DateLabel.TabIndex = 419
        Me.DateLabel.Text = "1"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateLabel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateCaption
        '
        Me.DateCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaption.Location = New System.Drawing.Point(15, 111)
        Me.DateCaption.Name = "Label8"
        Me.DateCaption.Size = New System.Drawing.Size(139, 18)
        Me.DateCaption.TabIndex = 416
        Me.DateCaption.Text = "FECHA"
        '
        'ShiftCaption
        '
        Me.ShiftCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftCaption.Location = New System.Drawing.Point(15, 161)
        Me.ShiftCaption.Name = "Label9"
        Me.ShiftCaption.Size = New System.Drawing.Size(139, 18)
        Me.ShiftCaption.TabIndex = 417
        Me.ShiftCaption.Text = "TURNO"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance3
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(161, 14)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(136, 46)
        Me.HelpButton.TabIndex = 8
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'PrintDayButton
        '
        Me.PrintDayButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintDayButton.Appearance = Appearance4
        Me.PrintDayButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintDayButton.ConHover = True
        Me.PrintDayButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintDayButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintDayButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintDayButton.Image = Nothing
        Me.PrintDayButton.Location = New System.Drawing.Point(463, 14)
        Me.PrintDayButton.Name = "BtnImprimirDia"
        Me.PrintDayButton.PressedAppearance = Appearance4
        Me.PrintDayButton.Size = New System.Drawing.Size(136, 46)
        Me.PrintDayButton.TabIndex = 9
        Me.PrintDayButton.Text = "Imprimir Día"
        Me.PrintDayButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintDayButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'ReprintClosureForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(614, 339)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormReimpresionCierre"
        Me.ShowInTaskbar = False
        Me.Text = " "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents PrintShiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchShiftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShiftLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TerminalCaption As System.Windows.Forms.Label
    Friend WithEvents DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateCaption As System.Windows.Forms.Label
    Friend WithEvents ShiftCaption As System.Windows.Forms.Label
    Friend WithEvents PrintDayButton As CapaUtil.TellaNoBotonSinFoco
End Class
