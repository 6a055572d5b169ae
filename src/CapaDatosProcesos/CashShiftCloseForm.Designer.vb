Imports CapaUtil

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashShiftCloseForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.PrintSummaryCheck = New CapaUtil.TellaNoEditorCheck()
        Me.ShiftValue = New CapaUtil.TellaNoLabelFormat()
        Me.SearchTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseShiftButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CloseDayButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.CloseShiftButton)
        Me.PanelPie.Controls.Add(Me.CloseDayButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 241)
        Me.PanelPie.Size = New System.Drawing.Size(579, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ContentPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(579, 310)
        Me.PanelPpal.Controls.SetChildIndex(Me.ContentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Controls.Add(Me.ShiftValue)
        Me.ContentPanel.Controls.Add(Me.PrintSummaryCheck)
        Me.ContentPanel.Controls.Add(Me.SearchTerminalButton)
        Me.ContentPanel.Controls.Add(Me.TerminalValue)
        Me.ContentPanel.Controls.Add(Me.TerminalLabel)
        Me.ContentPanel.Controls.Add(Me.DateValue)
        Me.ContentPanel.Controls.Add(Me.DateLabel)
        Me.ContentPanel.Controls.Add(Me.ShiftLabel)
        Me.ContentPanel.Location = New System.Drawing.Point(6, 6)
        Me.ContentPanel.Name = "Panel1"
        Me.ContentPanel.Size = New System.Drawing.Size(566, 229)
        Me.ContentPanel.TabIndex = 21
        '
        'PrintSummaryCheck
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.PrintSummaryCheck.Appearance = Appearance1
        Me.PrintSummaryCheck.BackColor = System.Drawing.Color.Transparent
        Me.PrintSummaryCheck.BitAsociado = 0
        Me.PrintSummaryCheck.BloquearEdicion = False
        Me.PrintSummaryCheck.Location = New System.Drawing.Point(107, 179)
        Me.PrintSummaryCheck.Name = "ImpresionResumen"
        Me.PrintSummaryCheck.Size = New System.Drawing.Size(354, 20)
        Me.PrintSummaryCheck.TabIndex = 414
        Me.PrintSummaryCheck.Text = "Imprimir resumen globalizado de importes"
        Me.PrintSummaryCheck.Visible = False
        '
        'ShiftValue
        '
        Me.ShiftValue.BackColor = System.Drawing.Color.White
        Me.ShiftValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftValue.Location = New System.Drawing.Point(250, 126)
        Me.ShiftValue.Name = "Turno"
        Me.ShiftValue.Size = New System.Drawing.Size(127, 31)
        Me.ShiftValue.TabIndex = 51
        Me.ShiftValue.Text = "1"
        Me.ShiftValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShiftValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ShiftValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'SearchTerminalButton
        '
        Me.SearchTerminalButton.CausesValidation = False
        Me.SearchTerminalButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTerminalButton.Location = New System.Drawing.Point(401, 27)
        Me.SearchTerminalButton.Name = "BuscarTerminal"
        Me.SearchTerminalButton.Size = New System.Drawing.Size(60, 31)
        Me.SearchTerminalButton.TabIndex = 25
        Me.SearchTerminalButton.TabStop = False
        Me.SearchTerminalButton.Text = ". . ."
        Me.SearchTerminalButton.UseVisualStyleBackColor = True
        '
        'TerminalValue
        '
        Me.TerminalValue.BackColor = System.Drawing.Color.White
        Me.TerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValue.Location = New System.Drawing.Point(249, 27)
        Me.TerminalValue.Name = "Terminal"
        Me.TerminalValue.Size = New System.Drawing.Size(127, 31)
        Me.TerminalValue.TabIndex = 50
        Me.TerminalValue.Text = "1"
        Me.TerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TerminalValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateValue
        '
        Me.DateValue.BackColor = System.Drawing.Color.White
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateValue.Location = New System.Drawing.Point(249, 76)
        Me.DateValue.Name = "Fecha"
        Me.DateValue.Size = New System.Drawing.Size(127, 31)
        Me.DateValue.TabIndex = 49
        Me.DateValue.Text = "1"
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValue.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DateValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'ShiftLabel
        '
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(104, 132)
        Me.ShiftLabel.Name = "Label4"
        Me.ShiftLabel.Size = New System.Drawing.Size(139, 18)
        Me.ShiftLabel.TabIndex = 4
        Me.ShiftLabel.Text = "TURNO"
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(104, 82)
        Me.DateLabel.Name = "Label3"
        Me.DateLabel.Size = New System.Drawing.Size(139, 18)
        Me.DateLabel.TabIndex = 2
        Me.DateLabel.Text = "FECHA"
        '
        'TerminalLabel
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(104, 33)
        Me.TerminalLabel.Name = "Label2"
        Me.TerminalLabel.Size = New System.Drawing.Size(139, 18)
        Me.TerminalLabel.TabIndex = 0
        Me.TerminalLabel.Text = "Nº DE TERMINAL"
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance2
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(157, 14)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance2
        Me.HelpButton.Size = New System.Drawing.Size(120, 39)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CloseShiftButton
        '
        Me.CloseShiftButton.Appearance = Appearance3
        Me.CloseShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseShiftButton.ConHover = True
        Me.CloseShiftButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseShiftButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseShiftButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.CloseShiftButton.Image = Nothing
        Me.CloseShiftButton.Location = New System.Drawing.Point(295, 14)
        Me.CloseShiftButton.Name = "BotonCerrarTurno"
        Me.CloseShiftButton.PressedAppearance = Appearance3
        Me.CloseShiftButton.Size = New System.Drawing.Size(120, 39)
        Me.CloseShiftButton.TabIndex = 24
        Me.CloseShiftButton.Text = "Cerrar Turno"
        Me.CloseShiftButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseShiftButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'CloseDayButton
        '
        Me.CloseDayButton.Appearance = Appearance4
        Me.CloseDayButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseDayButton.ConHover = True
        Me.CloseDayButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseDayButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseDayButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.CloseDayButton.Image = Nothing
        Me.CloseDayButton.Location = New System.Drawing.Point(433, 14)
        Me.CloseDayButton.Name = "BotonCerrarDia"
        Me.CloseDayButton.PressedAppearance = Appearance4
        Me.CloseDayButton.Size = New System.Drawing.Size(120, 39)
        Me.CloseDayButton.TabIndex = 23
        Me.CloseDayButton.Text = "Cerrar Día"
        Me.CloseDayButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CloseDayButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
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
        Me.ExitButton.Location = New System.Drawing.Point(19, 14)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(120, 39)
        Me.ExitButton.TabIndex = 22
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormCajaCerrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 310)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormCajaCerrar"
        Me.ShowInTaskbar = False
        Me.Text = "CIERRE DE TURNOS Y CAJA"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents TerminalLabel As Label
    Friend WithEvents ShiftLabel As Label
    Friend WithEvents DateLabel As Label
    Friend WithEvents TerminalValue As TellaNoLabelFormat
    Friend WithEvents DateValue As TellaNoLabelFormat
    Friend WithEvents CloseDayButton As TellaNoBotonSinFoco
    Friend WithEvents ExitButton As TellaNoBotonSinFoco
    Friend WithEvents CloseShiftButton As TellaNoBotonSinFoco
    Friend WithEvents ShiftValue As TellaNoLabelFormat
    Friend WithEvents HelpButton As TellaNoBotonSinFoco
    Friend WithEvents PrintSummaryCheck As TellaNoEditorCheck
    Friend WithEvents SearchTerminalButton As TellaNoBotonClick
    Private WithEvents TurnoAbierto As CashConsole
End Class
