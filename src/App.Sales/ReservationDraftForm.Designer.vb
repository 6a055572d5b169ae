<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationDraftForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TellaNoColorfondoNaranjaDefault As New Infragistics.Win.Appearance
        Dim TellaNoColorfondoBlancoTextoDefault As New Infragistics.Win.Appearance
        Dim TellaNoColorfondoBlancoNoenabledTexto4 As New Infragistics.Win.Appearance
        Dim TellaNoZFiltroGridFecha As New CapaUtil.zFiltroGridFecha
        Dim TellaNoColorfondoBlancoNoenabledTexto5 As New Infragistics.Win.Appearance
        Dim TellaNoColorfondoBlancoTextoDefault2 As New Infragistics.Win.Appearance
        Dim TellaNoColorfondoBlancoTextoDefault1 As New Infragistics.Win.Appearance
        Me.FieldsPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DatePickButton = New CapaUtil.TellaNoBotonClick()
        Me.SalonDescriptionEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SalonEditor = New CapaUtil.TellaNoEditorTexto()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PickSalonButton = New CapaUtil.TellaNoBotonClick()
        Me.PickShiftButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ShiftEditor = New CapaUtil.TellaNoEditorTexto()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.FieldsPanel.SuspendLayout()
        CType(Me.SalonDescriptionEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 171)
        Me.PanelPie.Size = New System.Drawing.Size(493, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.FieldsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(493, 240)
        Me.PanelPpal.Controls.SetChildIndex(Me.FieldsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'FieldsPanel
        '
        Me.FieldsPanel.BackColor = System.Drawing.Color.White
        Me.FieldsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldsPanel.Controls.Add(Me.Label3)
        Me.FieldsPanel.Controls.Add(Me.DatePickButton)
        Me.FieldsPanel.Controls.Add(Me.SalonDescriptionEditor)
        Me.FieldsPanel.Controls.Add(Me.SalonEditor)
        Me.FieldsPanel.Controls.Add(Me.Label2)
        Me.FieldsPanel.Controls.Add(Me.PickSalonButton)
        Me.FieldsPanel.Controls.Add(Me.PickShiftButton)
        Me.FieldsPanel.Controls.Add(Me.Label4)
        Me.FieldsPanel.Controls.Add(Me.DateEditor)
        Me.FieldsPanel.Controls.Add(Me.ShiftEditor)
        Me.FieldsPanel.Location = New System.Drawing.Point(3, 12)
        Me.FieldsPanel.Name = "Panel1"
        Me.FieldsPanel.Size = New System.Drawing.Size(487, 150)
        Me.FieldsPanel.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 18)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Salón"
        '
        'DatePickButton
        '
        Me.DatePickButton.BackColor = System.Drawing.Color.Transparent
        Me.DatePickButton.CausesValidation = False
        Me.DatePickButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePickButton.Location = New System.Drawing.Point(191, 94)
        Me.DatePickButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DatePickButton.Name = "TellaNoBotonEscogerFecha"
        Me.DatePickButton.Size = New System.Drawing.Size(61, 27)
        Me.DatePickButton.TabIndex = 69
        Me.DatePickButton.TabStop = False
        Me.DatePickButton.Text = ". . ."
        Me.DatePickButton.UseVisualStyleBackColor = False
        '
        'SalonDescriptionEditor
        '
        TellaNoColorfondoNaranjaDefault.BackColor = System.Drawing.Color.White
        TellaNoColorfondoNaranjaDefault.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TellaNoColorfondoNaranjaDefault.ForeColor = System.Drawing.Color.Black
        TellaNoColorfondoNaranjaDefault.ForeColorDisabled = System.Drawing.Color.Black
        TellaNoColorfondoNaranjaDefault.TextHAlign = Infragistics.Win.HAlign.Center
        Me.SalonDescriptionEditor.Appearance = TellaNoColorfondoNaranjaDefault
        Me.SalonDescriptionEditor.Enabled = False
        Me.SalonDescriptionEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonDescriptionEditor.Location = New System.Drawing.Point(259, 14)
        Me.SalonDescriptionEditor.Name = "TellaNoEditorTextoSalonDesc"
        Me.SalonDescriptionEditor.Size = New System.Drawing.Size(204, 26)
        Me.SalonDescriptionEditor.TabIndex = 78
        '
        'SalonEditor
        '
        TellaNoColorfondoBlancoTextoDefault.BackColor = System.Drawing.Color.White
        TellaNoColorfondoBlancoTextoDefault.BackColorDisabled = System.Drawing.Color.White
        TellaNoColorfondoBlancoTextoDefault.ForeColor = System.Drawing.Color.Black
        TellaNoColorfondoBlancoTextoDefault.ForeColorDisabled = System.Drawing.Color.Black
        TellaNoColorfondoBlancoTextoDefault.TextHAlign = Infragistics.Win.HAlign.Center
        Me.SalonEditor.Appearance = TellaNoColorfondoBlancoTextoDefault
        Me.SalonEditor.Enabled = False
        Me.SalonEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonEditor.Location = New System.Drawing.Point(89, 14)
        Me.SalonEditor.Name = "TellaNoEditorTextoSalon"
        Me.SalonEditor.Size = New System.Drawing.Size(95, 26)
        Me.SalonEditor.TabIndex = 77
        Me.SalonEditor.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 99)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 18)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Fecha"
        '
        'PickSalonButton
        '
        Me.PickSalonButton.BackColor = System.Drawing.Color.Transparent
        Me.PickSalonButton.CausesValidation = False
        Me.PickSalonButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PickSalonButton.Location = New System.Drawing.Point(191, 14)
        Me.PickSalonButton.Margin = New System.Windows.Forms.Padding(4)
        Me.PickSalonButton.Name = "TellaNoBotonEscogerSalon"
        Me.PickSalonButton.Size = New System.Drawing.Size(61, 26)
        Me.PickSalonButton.TabIndex = 75
        Me.PickSalonButton.TabStop = False
        Me.PickSalonButton.Text = ". . ."
        Me.PickSalonButton.UseVisualStyleBackColor = False
        '
        'PickShiftButton
        '
        Me.PickShiftButton.BackColor = System.Drawing.Color.Transparent
        Me.PickShiftButton.CausesValidation = False
        Me.PickShiftButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PickShiftButton.Location = New System.Drawing.Point(191, 54)
        Me.PickShiftButton.Margin = New System.Windows.Forms.Padding(4)
        Me.PickShiftButton.Name = "TellaNoBotonEscogerTurno"
        Me.PickShiftButton.Size = New System.Drawing.Size(61, 26)
        Me.PickShiftButton.TabIndex = 71
        Me.PickShiftButton.TabStop = False
        Me.PickShiftButton.Text = ". . ."
        Me.PickShiftButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 58)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 18)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Turno"
        '
        'DateEditor
        '
        TellaNoColorfondoBlancoNoenabledTexto4.BackColor = System.Drawing.Color.White
        TellaNoColorfondoBlancoNoenabledTexto4.BackColorDisabled = System.Drawing.Color.White
        TellaNoColorfondoBlancoNoenabledTexto4.ForeColorDisabled = System.Drawing.Color.Black
        Me.DateEditor.Appearance = TellaNoColorfondoBlancoNoenabledTexto4
        Me.DateEditor.DataFilter = TellaNoZFiltroGridFecha
        Me.DateEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.DateEditor.Enabled = False
        Me.DateEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEditor.Location = New System.Drawing.Point(90, 94)
        Me.DateEditor.Name = "TellaNoEditorFecha"
        Me.DateEditor.Size = New System.Drawing.Size(94, 26)
        Me.DateEditor.TabIndex = 73
        '
        'ShiftEditor
        '
        TellaNoColorfondoBlancoNoenabledTexto5.BackColor = System.Drawing.Color.White
        TellaNoColorfondoBlancoNoenabledTexto5.BackColorDisabled = System.Drawing.Color.White
        TellaNoColorfondoBlancoNoenabledTexto5.ForeColor = System.Drawing.Color.Black
        TellaNoColorfondoBlancoNoenabledTexto5.ForeColorDisabled = System.Drawing.Color.Black
        TellaNoColorfondoBlancoNoenabledTexto5.TextHAlign = Infragistics.Win.HAlign.Center
        Me.ShiftEditor.Appearance = TellaNoColorfondoBlancoNoenabledTexto5
        Me.ShiftEditor.Enabled = False
        Me.ShiftEditor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftEditor.Location = New System.Drawing.Point(89, 54)
        Me.ShiftEditor.Name = "TellaNoEditorTextoTurno"
        Me.ShiftEditor.Size = New System.Drawing.Size(95, 26)
        Me.ShiftEditor.TabIndex = 74
        Me.ShiftEditor.Text = "TODOS"
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = TellaNoColorfondoBlancoTextoDefault2
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(277, 11)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = TellaNoColorfondoBlancoTextoDefault2
        Me.AcceptButton.Size = New System.Drawing.Size(136, 44)
        Me.AcceptButton.TabIndex = 7
        Me.AcceptButton.Text = "Borrar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reservas"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = TellaNoColorfondoBlancoTextoDefault1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(78, 11)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = TellaNoColorfondoBlancoTextoDefault1
        Me.CancelButton.Size = New System.Drawing.Size(136, 44)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ReservationDraftForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 240)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTPVReservasBorrador"
        Me.Text = "BORRADOR DE RESERVAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.FieldsPanel.ResumeLayout(False)
        Me.FieldsPanel.PerformLayout()
        CType(Me.SalonDescriptionEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FieldsPanel As Panel
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As Label
    Friend WithEvents DatePickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SalonDescriptionEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents SalonEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label2 As Label
    Friend WithEvents PickSalonButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PickShiftButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As Label
    Friend WithEvents DateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ShiftEditor As CapaUtil.TellaNoEditorTexto
End Class
