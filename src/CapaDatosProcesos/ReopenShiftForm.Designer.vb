<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReopenShiftForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PanelBody = New System.Windows.Forms.Panel()
        Me.ShiftValue = New CapaUtil.TellaNoLabelFormat()
        Me.SearchShiftButtonControl = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.SearchDateButtonControl = New CapaUtil.TellaNoBotonClick()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.SearchTerminalButtonControl = New CapaUtil.TellaNoBotonClick()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.TerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReopenShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ReopenDayButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ReopenShiftButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.ReopenDayButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 198)
        Me.PanelPie.Size = New System.Drawing.Size(576, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelBody)
        Me.PanelPpal.Size = New System.Drawing.Size(576, 267)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelBody, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.PanelBody.BackColor = System.Drawing.Color.White
        Me.PanelBody.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBody.Controls.Add(Me.ShiftValue)
        Me.PanelBody.Controls.Add(Me.SearchShiftButtonControl)
        Me.PanelBody.Controls.Add(Me.TerminalLabel)
        Me.PanelBody.Controls.Add(Me.SearchDateButtonControl)
        Me.PanelBody.Controls.Add(Me.DateLabel)
        Me.PanelBody.Controls.Add(Me.SearchTerminalButtonControl)
        Me.PanelBody.Controls.Add(Me.ShiftLabel)
        Me.PanelBody.Controls.Add(Me.TerminalValue)
        Me.PanelBody.Controls.Add(Me.DateValue)
        Me.PanelBody.Location = New System.Drawing.Point(6, 6)
        Me.PanelBody.Name = "Panel1"
        Me.PanelBody.Size = New System.Drawing.Size(563, 186)
        Me.PanelBody.TabIndex = 21
        '
        'Turno
        '
        Me.ShiftValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftValue.Location = New System.Drawing.Point(248, 126)
        Me.ShiftValue.Name = "Turno"
        Me.ShiftValue.Size = New System.Drawing.Size(127, 31)
        Me.ShiftValue.TabIndex = 51
        Me.ShiftValue.Text = "1"
        Me.ShiftValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShiftValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ShiftValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarTurno
        '
        Me.SearchShiftButtonControl.BackColor = System.Drawing.Color.Transparent
        Me.SearchShiftButtonControl.CausesValidation = False
        Me.SearchShiftButtonControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchShiftButtonControl.Location = New System.Drawing.Point(399, 126)
        Me.SearchShiftButtonControl.Name = "BuscarTurno"
        Me.SearchShiftButtonControl.Size = New System.Drawing.Size(60, 31)
        Me.SearchShiftButtonControl.TabIndex = 23
        Me.SearchShiftButtonControl.TabStop = False
        Me.SearchShiftButtonControl.Text = ". . ."
        Me.SearchShiftButtonControl.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(102, 33)
        Me.TerminalLabel.Name = "Label2"
        Me.TerminalLabel.Size = New System.Drawing.Size(139, 18)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Nº DE TERMINAL"
        '
        'BuscarFecha
        '
        Me.SearchDateButtonControl.BackColor = System.Drawing.Color.Transparent
        Me.SearchDateButtonControl.CausesValidation = False
        Me.SearchDateButtonControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButtonControl.Location = New System.Drawing.Point(399, 76)
        Me.SearchDateButtonControl.Name = "BuscarFecha"
        Me.SearchDateButtonControl.Size = New System.Drawing.Size(60, 31)
        Me.SearchDateButtonControl.TabIndex = 24
        Me.SearchDateButtonControl.TabStop = False
        Me.SearchDateButtonControl.Text = ". . ."
        Me.SearchDateButtonControl.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(102, 82)
        Me.DateLabel.Name = "Label3"
        Me.DateLabel.Size = New System.Drawing.Size(139, 18)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Text = "FECHA"
        '
        'BuscarTerminal
        '
        Me.SearchTerminalButtonControl.BackColor = System.Drawing.Color.Transparent
        Me.SearchTerminalButtonControl.CausesValidation = False
        Me.SearchTerminalButtonControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButtonControl.Location = New System.Drawing.Point(399, 27)
        Me.SearchTerminalButtonControl.Name = "BuscarTerminal"
        Me.SearchTerminalButtonControl.Size = New System.Drawing.Size(60, 31)
        Me.SearchTerminalButtonControl.TabIndex = 25
        Me.SearchTerminalButtonControl.TabStop = False
        Me.SearchTerminalButtonControl.Text = ". . ."
        Me.SearchTerminalButtonControl.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(102, 132)
        Me.ShiftLabel.Name = "Label4"
        Me.ShiftLabel.Size = New System.Drawing.Size(139, 18)
        Me.ShiftLabel.TabIndex = 4
        Me.ShiftLabel.Text = "TURNO"
        '
        'Terminal
        '
        Me.TerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValue.Location = New System.Drawing.Point(247, 27)
        Me.TerminalValue.Name = "Terminal"
        Me.TerminalValue.Size = New System.Drawing.Size(127, 31)
        Me.TerminalValue.TabIndex = 50
        Me.TerminalValue.Text = "1"
        Me.TerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TerminalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Fecha
        '
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateValue.Location = New System.Drawing.Point(247, 76)
        Me.DateValue.Name = "Fecha"
        Me.DateValue.Size = New System.Drawing.Size(127, 31)
        Me.DateValue.TabIndex = 49
        Me.DateValue.Text = "1"
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'Ayuda
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(156, 13)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(120, 41)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'BotonReabrirTurno
        '
        Me.ReopenShiftButton.Appearance = Appearance2
        Me.ReopenShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.ReopenShiftButton.ConHover = True
        Me.ReopenShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReopenShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReopenShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReopenShiftButton.Image = Nothing
        Me.ReopenShiftButton.Location = New System.Drawing.Point(298, 13)
        Me.ReopenShiftButton.Name = "BotonReabrirTurno"
        Me.ReopenShiftButton.PressedAppearance = Appearance2
        Me.ReopenShiftButton.Size = New System.Drawing.Size(120, 41)
        Me.ReopenShiftButton.TabIndex = 24
        Me.ReopenShiftButton.Text = "Reabrir Turno"
        Me.ReopenShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReopenShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonReabrirDia
        '
        Me.ReopenDayButton.Appearance = Appearance3
        Me.ReopenDayButton.BackColor = System.Drawing.Color.Transparent
        Me.ReopenDayButton.ConHover = True
        Me.ReopenDayButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReopenDayButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReopenDayButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ReopenDayButton.Image = Nothing
        Me.ReopenDayButton.Location = New System.Drawing.Point(438, 13)
        Me.ReopenDayButton.Name = "BotonReabrirDia"
        Me.ReopenDayButton.PressedAppearance = Appearance3
        Me.ReopenDayButton.Size = New System.Drawing.Size(120, 41)
        Me.ReopenDayButton.TabIndex = 23
        Me.ReopenDayButton.Text = "Reabrir Día"
        Me.ReopenDayButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReopenDayButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BotonSalir
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(16, 13)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(120, 41)
        Me.ExitButton.TabIndex = 22
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormCajaReabrir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 267)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormCajaReabrir"
        Me.ShowInTaskbar = False
        Me.Text = "REABRIR TURNOS Y CAJA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelBody.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelBody As System.Windows.Forms.Panel
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ReopenDayButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReopenShiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShiftValue As CapaUtil.TellaNoLabelFormat
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchShiftButtonControl As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchDateButtonControl As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchTerminalButtonControl As CapaUtil.TellaNoBotonClick
End Class
