<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientNotesForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents NotesPanel As System.Windows.Forms.Panel
    Friend WithEvents Notas As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse en el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil
        Me.NotesPanel = New System.Windows.Forms.Panel
        Me.Notas = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.NotesPanel.SuspendLayout()
        CType(Me.Notas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 415)
        Me.PanelPie.Size = New System.Drawing.Size(672, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.NotesPanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(672, 484)
        Me.PanelPpal.Controls.SetChildIndex(Me.TouchKeyboard, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.NotesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'TouchKeyboard
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(3, 168)
        Me.TouchKeyboard.Name = "Teclado"
        Me.TouchKeyboard.Size = New System.Drawing.Size(666, 240)
        Me.TouchKeyboard.TabIndex = 21
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'NotesPanel
        '
        Me.NotesPanel.BackColor = System.Drawing.Color.White
        Me.NotesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesPanel.Controls.Add(Me.Notas)
        Me.NotesPanel.Location = New System.Drawing.Point(3, 3)
        Me.NotesPanel.Name = "Panel1"
        Me.NotesPanel.Size = New System.Drawing.Size(666, 162)
        Me.NotesPanel.TabIndex = 22
        '
        'Notas
        '
        Me.Notas.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notas.Location = New System.Drawing.Point(8, 8)
        Me.Notas.MaxLength = 180
        Me.Notas.Multiline = True
        Me.Notas.Name = "Notas"
        Me.Notas.Size = New System.Drawing.Size(648, 146)
        Me.Notas.TabIndex = 4
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance1
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(265, 16)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance1
        Me.PrintButton.Size = New System.Drawing.Size(140, 35)
        Me.PrintButton.TabIndex = 52
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.CancelButton.Location = New System.Drawing.Point(44, 15)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(140, 35)
        Me.CancelButton.TabIndex = 51
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(486, 15)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(140, 35)
        Me.AcceptButton.TabIndex = 50
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ClientNotesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 484)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormTpvNotas"
        Me.ShowInTaskbar = False
        Me.Text = "NOTAS DEL CLIENTE"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.NotesPanel.ResumeLayout(False)
        Me.NotesPanel.PerformLayout()
        CType(Me.Notas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
