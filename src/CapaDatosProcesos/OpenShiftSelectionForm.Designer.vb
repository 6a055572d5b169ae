<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class OpenShiftSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ClosedCashLabel As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ClosedCashLabel = New System.Windows.Forms.Label()
        Me.ShiftValue = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.SearchShiftButton = New CapaUtil.TellaNoBotonClick()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.HelpButton = New CapaRecursos.BotonNaranja()
        Me.OpenShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.OpenShiftButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 299)
        Me.PanelPie.Size = New System.Drawing.Size(562, 76)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(562, 375)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.ClosedCashLabel)
        Me.MainPanel.Controls.Add(Me.ShiftValue)
        Me.MainPanel.Controls.Add(Me.TerminalLabel)
        Me.MainPanel.Controls.Add(Me.SearchShiftButton)
        Me.MainPanel.Controls.Add(Me.DateLabel)
        Me.MainPanel.Controls.Add(Me.SearchDateButton)
        Me.MainPanel.Controls.Add(Me.ShiftLabel)
        Me.MainPanel.Controls.Add(Me.SearchTerminalButton)
        Me.MainPanel.Controls.Add(Me.DateValue)
        Me.MainPanel.Controls.Add(Me.TerminalValue)
        Me.MainPanel.Location = New System.Drawing.Point(6, 6)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(550, 287)
        Me.MainPanel.TabIndex = 21
        '
        'ClosedCashLabel
        '
        Me.ClosedCashLabel.BackColor = System.Drawing.Color.Red
        Me.ClosedCashLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosedCashLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClosedCashLabel.Location = New System.Drawing.Point(96, 204)
        Me.ClosedCashLabel.Name = "lblCajaCerrada"
        Me.ClosedCashLabel.Size = New System.Drawing.Size(358, 31)
        Me.ClosedCashLabel.TabIndex = 52
        Me.ClosedCashLabel.Text = "CAJA CERRADA"
        Me.ClosedCashLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClosedCashLabel.Visible = False
        '
        'ShiftValue
        '
        Me.ShiftValue.BackColor = System.Drawing.Color.White
        Me.ShiftValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftValue.Location = New System.Drawing.Point(240, 140)
        Me.ShiftValue.Name = "Turno"
        Me.ShiftValue.Size = New System.Drawing.Size(126, 31)
        Me.ShiftValue.TabIndex = 51
        Me.ShiftValue.Text = "1"
        Me.ShiftValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShiftValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ShiftValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalLabel
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(94, 54)
        Me.TerminalLabel.Name = "Label2"
        Me.TerminalLabel.Size = New System.Drawing.Size(139, 21)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Nº DE TERMINAL"
        '
        'SearchShiftButton
        '
        Me.SearchShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchShiftButton.CausesValidation = False
        Me.SearchShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchShiftButton.Location = New System.Drawing.Point(391, 140)
        Me.SearchShiftButton.Name = "BuscarTurno"
        Me.SearchShiftButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchShiftButton.TabIndex = 23
        Me.SearchShiftButton.TabStop = False
        Me.SearchShiftButton.Text = ". . ."
        Me.SearchShiftButton.UseVisualStyleBackColor = False
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(94, 100)
        Me.DateLabel.Name = "Label3"
        Me.DateLabel.Size = New System.Drawing.Size(139, 21)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Text = "FECHA"
        '
        'SearchDateButton
        '
        Me.SearchDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(391, 95)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchDateButton.TabIndex = 24
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Text = ". . ."
        Me.SearchDateButton.UseVisualStyleBackColor = False
        '
        'ShiftLabel
        '
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(94, 145)
        Me.ShiftLabel.Name = "Label4"
        Me.ShiftLabel.Size = New System.Drawing.Size(139, 21)
        Me.ShiftLabel.TabIndex = 4
        Me.ShiftLabel.Text = "TURNO"
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.Location = New System.Drawing.Point(391, 49)
        Me.SearchTerminalButton.Name = "BuscarTerminal"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchTerminalButton.TabIndex = 25
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Text = ". . ."
        Me.SearchTerminalButton.UseVisualStyleBackColor = False
        '
        'DateValue
        '
        Me.DateValue.BackColor = System.Drawing.Color.White
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateValue.Location = New System.Drawing.Point(239, 95)
        Me.DateValue.Name = "Fecha"
        Me.DateValue.Size = New System.Drawing.Size(127, 31)
        Me.DateValue.TabIndex = 49
        Me.DateValue.Text = "1"
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TerminalValue
        '
        Me.TerminalValue.BackColor = System.Drawing.Color.White
        Me.TerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValue.Location = New System.Drawing.Point(239, 49)
        Me.TerminalValue.Name = "Terminal"
        Me.TerminalValue.Size = New System.Drawing.Size(127, 31)
        Me.TerminalValue.TabIndex = 50
        Me.TerminalValue.Text = "1"
        Me.TerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TerminalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(149, 15)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.Size = New System.Drawing.Size(122, 45)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenShiftButton
        '
        Me.OpenShiftButton.Appearance = Appearance1
        Me.OpenShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenShiftButton.ConHover = True
        Me.OpenShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OpenShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.OpenShiftButton.Image = Nothing
        Me.OpenShiftButton.Location = New System.Drawing.Point(287, 15)
        Me.OpenShiftButton.Name = "BotonAbrirTurno"
        Me.OpenShiftButton.PressedAppearance = Appearance1
        Me.OpenShiftButton.Size = New System.Drawing.Size(122, 45)
        Me.OpenShiftButton.TabIndex = 24
        Me.OpenShiftButton.Text = "Abrir Turno"
        Me.OpenShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpenShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(427, 15)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance2
        Me.AcceptButton.Size = New System.Drawing.Size(122, 45)
        Me.AcceptButton.TabIndex = 23
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(11, 15)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(122, 45)
        Me.ExitButton.TabIndex = 22
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormCajaAbrirSeleccionar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 375)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormCajaAbrirSeleccionar"
        Me.ShowInTaskbar = False
        Me.Text = "APERTURA Y SELECCIÓN DE TURNOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OpenShiftButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ShiftValue As CapaUtil.TellaNoLabelFormat
    Friend Shadows WithEvents HelpButton As CapaRecursos.BotonNaranja
    Friend WithEvents SearchShiftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchTerminalButton As CapaUtil.TellaNoBotonClick

End Class
