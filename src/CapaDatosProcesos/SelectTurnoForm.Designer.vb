<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectTurnoForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.TurnoValue = New CapaUtil.TellaNoLabelFormat()
        Me.SearchTurnoButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.TurnoLabel = New System.Windows.Forms.Label()
        Me.TerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 221)
        Me.PanelPie.Size = New System.Drawing.Size(446, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DetailPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(446, 290)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.TurnoValue)
        Me.DetailPanel.Controls.Add(Me.SearchTurnoButton)
        Me.DetailPanel.Controls.Add(Me.TerminalLabel)
        Me.DetailPanel.Controls.Add(Me.SearchDateButton)
        Me.DetailPanel.Controls.Add(Me.DateLabel)
        Me.DetailPanel.Controls.Add(Me.SearchTerminalButton)
        Me.DetailPanel.Controls.Add(Me.TurnoLabel)
        Me.DetailPanel.Controls.Add(Me.TerminalValue)
        Me.DetailPanel.Controls.Add(Me.DateValue)
        Me.DetailPanel.Location = New System.Drawing.Point(6, 6)
        Me.DetailPanel.Name = "Panel1"
        Me.DetailPanel.Size = New System.Drawing.Size(434, 209)
        Me.DetailPanel.TabIndex = 21
        '
        'TurnoValue
        '
        Me.TurnoValue.BackColor = System.Drawing.Color.White
        Me.TurnoValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TurnoValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnoValue.Location = New System.Drawing.Point(184, 135)
        Me.TurnoValue.Name = "Turno"
        Me.TurnoValue.Size = New System.Drawing.Size(127, 31)
        Me.TurnoValue.TabIndex = 51
        Me.TurnoValue.Text = "1"
        Me.TurnoValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TurnoValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TurnoValue.VerFechaLimite = New Date(0L)
        '
        'SearchTurnoButton
        '
        Me.SearchTurnoButton.CausesValidation = False
        Me.SearchTurnoButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTurnoButton.Location = New System.Drawing.Point(335, 135)
        Me.SearchTurnoButton.Name = "BuscarTurno"
        Me.SearchTurnoButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchTurnoButton.TabIndex = 23
        Me.SearchTurnoButton.TabStop = False
        Me.SearchTurnoButton.Text = ". . ."
        Me.SearchTurnoButton.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(38, 47)
        Me.TerminalLabel.Name = "Label2"
        Me.TerminalLabel.Size = New System.Drawing.Size(139, 18)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Nº DE TERMINAL"
        '
        'SearchDateButton
        '
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(335, 88)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchDateButton.TabIndex = 24
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Text = ". . ."
        Me.SearchDateButton.UseVisualStyleBackColor = True
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(38, 94)
        Me.DateLabel.Name = "Label3"
        Me.DateLabel.Size = New System.Drawing.Size(139, 18)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Text = "FECHA"
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.Location = New System.Drawing.Point(335, 41)
        Me.SearchTerminalButton.Name = "BuscarTerminal"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchTerminalButton.TabIndex = 25
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Text = ". . ."
        Me.SearchTerminalButton.UseVisualStyleBackColor = True
        '
        'TurnoLabel
        '
        Me.TurnoLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnoLabel.Location = New System.Drawing.Point(38, 141)
        Me.TurnoLabel.Name = "Label4"
        Me.TurnoLabel.Size = New System.Drawing.Size(139, 18)
        Me.TurnoLabel.TabIndex = 4
        Me.TurnoLabel.Text = "TURNO"
        '
        'TerminalValue
        '
        Me.TerminalValue.BackColor = System.Drawing.Color.White
        Me.TerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValue.Location = New System.Drawing.Point(183, 41)
        Me.TerminalValue.Name = "Terminal"
        Me.TerminalValue.Size = New System.Drawing.Size(127, 31)
        Me.TerminalValue.TabIndex = 50
        Me.TerminalValue.Text = "1"
        Me.TerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TerminalValue.VerFechaLimite = New Date(0L)
        '
        'DateValue
        '
        Me.DateValue.BackColor = System.Drawing.Color.White
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateValue.Location = New System.Drawing.Point(183, 88)
        Me.DateValue.Name = "Fecha"
        Me.DateValue.Size = New System.Drawing.Size(127, 31)
        Me.DateValue.TabIndex = 49
        Me.DateValue.Text = "1"
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DateValue.VerFechaLimite = New Date(0L)
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance21
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(278, 12)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance21
        Me.AcceptButton.Size = New System.Drawing.Size(120, 43)
        Me.AcceptButton.TabIndex = 23
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance22
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(44, 12)
        Me.CancelButton.Name = "BotonSalir"
        Me.CancelButton.PressedAppearance = Appearance22
        Me.CancelButton.Size = New System.Drawing.Size(120, 43)
        Me.CancelButton.TabIndex = 22
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'FormCajaSeleccionar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 290)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormCajaSeleccionar"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE TURNOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TurnoLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TurnoValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SearchTurnoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchTerminalButton As CapaUtil.TellaNoBotonClick
End Class
