<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalChangeForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Se requiere el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DefaultTermLabel = New System.Windows.Forms.Label()
        Me.NewTermLabel = New System.Windows.Forms.Label()
        Me.TerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.NumericButton = New CapaUtil.TellaNoBotonClick()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout
        Me.PanelPpal.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.SuspendLayout
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 113)
        Me.PanelPie.Size = New System.Drawing.Size(520, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(520, 182)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(55, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nº Terminal Anterior"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(55, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nuevo Nº Terminal"
        '
        'lbl_defterm
        '
        Me.DefaultTermLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DefaultTermLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultTermLabel.Location = New System.Drawing.Point(244, 17)
        Me.DefaultTermLabel.Name = "lbl_defterm"
        Me.DefaultTermLabel.Size = New System.Drawing.Size(76, 25)
        Me.DefaultTermLabel.TabIndex = 4
        Me.DefaultTermLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNuevoTerm
        '
        Me.NewTermLabel.BackColor = System.Drawing.Color.White
        Me.NewTermLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewTermLabel.Location = New System.Drawing.Point(244, 58)
        Me.NewTermLabel.Name = "lblNuevoTerm"
        Me.NewTermLabel.Size = New System.Drawing.Size(76, 25)
        Me.NewTermLabel.TabIndex = 8
        Me.NewTermLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotonTerminal
        '
        Me.TerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.TerminalButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TerminalButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TerminalButton.Image = Nothing
        Me.TerminalButton.Location = New System.Drawing.Point(326, 58)
        Me.TerminalButton.Name = "BotonTerminal"
        Me.TerminalButton.Size = New System.Drawing.Size(58, 25)
        Me.TerminalButton.TabIndex = 9
        Me.TerminalButton.Text = ". . ."
        Me.TerminalButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalButton.UseVisualStyleBackColor = true
        '
        'BotonNumerico
        '
        Me.NumericButton.BackColor = System.Drawing.Color.Transparent
        Me.NumericButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NumericButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericButton.Image = Nothing
        Me.NumericButton.Location = New System.Drawing.Point(390, 58)
        Me.NumericButton.Name = "BotonNumerico"
        Me.NumericButton.Size = New System.Drawing.Size(58, 25)
        Me.NumericButton.TabIndex = 10
        Me.NumericButton.Text = "123"
        Me.NumericButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumericButton.UseVisualStyleBackColor = true
        '
        'BotonAceptar
        '
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = true
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(375, 14)
        Me.AcceptButton.Name = "BotonAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(127, 39)
        Me.AcceptButton.TabIndex = 30
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'BotonCancelar
        '
        Me.CancelButton.Appearance = Appearance4
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = true
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(22, 14)
        Me.CancelButton.Name = "BotonCancelar"
        Me.CancelButton.PressedAppearance = Appearance4
        Me.CancelButton.Size = New System.Drawing.Size(127, 39)
        Me.CancelButton.TabIndex = 31
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'Ayuda
        '
        Me.HelpButton.Appearance = Appearance5
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = true
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(199, 14)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance5
        Me.HelpButton.Size = New System.Drawing.Size(127, 39)
        Me.HelpButton.TabIndex = 33
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.DefaultTermLabel)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TerminalButton)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.NewTermLabel)
        Me.Panel1.Controls.Add(Me.NumericButton)
        Me.Panel1.Location = New System.Drawing.Point(9, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 100)
        Me.Panel1.TabIndex = 33
        '
        'FormTerminalPorDefecto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 182)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = true
        Me.Name = "FormTerminalPorDefecto"
        Me.ShowInTaskbar = false
        Me.Text = "Cambio de Terminal"
        Me.PanelPie.ResumeLayout(false)
        Me.PanelPpal.ResumeLayout(false)
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DefaultTermLabel As System.Windows.Forms.Label
    Friend WithEvents NewTermLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents NumericButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
