<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShipmentsConsoleForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InitialDateLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SessionListView = New System.Windows.Forms.ListView()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.ResendIfDiscrepanciesButton = New CapaRecursos.BotonNaranja()
        Me.ForcedResendButton = New CapaRecursos.BotonNaranja()
        Me.SyncNowButton = New CapaRecursos.BotonNaranja()
        Me.ErrorsTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.FinalDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalDateFormat = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Controls.Add(Me.Label3)
        Me.PanelPpal.Controls.Add(Me.ErrorsTextBox)
        Me.PanelPpal.Controls.Add(Me.Label2)
        Me.PanelPpal.Controls.Add(Me.SessionListView)
        Me.PanelPpal.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelPpal.Size = New System.Drawing.Size(965, 407)
        '
        'lblFechaInicial
        '
        Me.InitialDateLabel.AutoSize = True
        Me.InitialDateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateLabel.Location = New System.Drawing.Point(78, 49)
        Me.InitialDateLabel.Name = "lblFechaInicial"
        Me.InitialDateLabel.Size = New System.Drawing.Size(49, 18)
        Me.InitialDateLabel.TabIndex = 25
        Me.InitialDateLabel.Text = "Inicial"
        Me.InitialDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 21)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Restaurantes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListViewSesion
        '
        Me.SessionListView.Location = New System.Drawing.Point(18, 43)
        Me.SessionListView.Name = "ListViewSesion"
        Me.SessionListView.Size = New System.Drawing.Size(464, 200)
        Me.SessionListView.TabIndex = 0
        Me.SessionListView.UseCompatibleStateImageBehavior = False
        '
        'cmdSalir
        '
        Me.ExitButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(791, 417)
        Me.ExitButton.Name = "cmdSalir"
        Me.ExitButton.Size = New System.Drawing.Size(150, 44)
        Me.ExitButton.TabIndex = 82
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdReenviarEntreFechasSiDiscrepancias
        '
        Me.ResendIfDiscrepanciesButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResendIfDiscrepanciesButton.BackColor = System.Drawing.Color.Transparent
        Me.ResendIfDiscrepanciesButton.ConHover = True
        Me.ResendIfDiscrepanciesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResendIfDiscrepanciesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResendIfDiscrepanciesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResendIfDiscrepanciesButton.Image = Nothing
        Me.ResendIfDiscrepanciesButton.Location = New System.Drawing.Point(277, 417)
        Me.ResendIfDiscrepanciesButton.Name = "cmdReenviarEntreFechasSiDiscrepancias"
        Me.ResendIfDiscrepanciesButton.Size = New System.Drawing.Size(150, 44)
        Me.ResendIfDiscrepanciesButton.TabIndex = 84
        Me.ResendIfDiscrepanciesButton.Text = "Reenviar solo si discrepancias"
        Me.ResendIfDiscrepanciesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdReenviarEntreFechas
        '
        Me.ForcedResendButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ForcedResendButton.BackColor = System.Drawing.Color.Transparent
        Me.ForcedResendButton.ConHover = True
        Me.ForcedResendButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ForcedResendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForcedResendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ForcedResendButton.Image = Nothing
        Me.ForcedResendButton.Location = New System.Drawing.Point(20, 417)
        Me.ForcedResendButton.Name = "cmdReenviarEntreFechas"
        Me.ForcedResendButton.Size = New System.Drawing.Size(150, 44)
        Me.ForcedResendButton.TabIndex = 85
        Me.ForcedResendButton.Text = "Reenvío forzado"
        Me.ForcedResendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSincronizarAhora
        '
        Me.SyncNowButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SyncNowButton.BackColor = System.Drawing.Color.Transparent
        Me.SyncNowButton.ConHover = True
        Me.SyncNowButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SyncNowButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncNowButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SyncNowButton.Image = Nothing
        Me.SyncNowButton.Location = New System.Drawing.Point(534, 417)
        Me.SyncNowButton.Name = "cmdSincronizarAhora"
        Me.SyncNowButton.Size = New System.Drawing.Size(150, 44)
        Me.SyncNowButton.TabIndex = 86
        Me.SyncNowButton.Text = "Sincronizar ahora"
        Me.SyncNowButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtErrores
        '
        Me.ErrorsTextBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorsTextBox.Location = New System.Drawing.Point(516, 43)
        Me.ErrorsTextBox.Multiline = True
        Me.ErrorsTextBox.Name = "txtErrores"
        Me.ErrorsTextBox.ReadOnly = True
        Me.ErrorsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ErrorsTextBox.Size = New System.Drawing.Size(425, 342)
        Me.ErrorsTextBox.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(513, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 18)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Informe de errores"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BuscarFechaInicial
        '
        Me.InitialDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateSearchButton.CausesValidation = False
        Me.InitialDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateSearchButton.Location = New System.Drawing.Point(284, 46)
        Me.InitialDateSearchButton.Name = "BuscarFechaInicial"
        Me.InitialDateSearchButton.Size = New System.Drawing.Size(60, 25)
        Me.InitialDateSearchButton.TabIndex = 73
        Me.InitialDateSearchButton.TabStop = False
        Me.InitialDateSearchButton.Text = ". . ."
        Me.InitialDateSearchButton.UseVisualStyleBackColor = False
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.White
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(153, 46)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(123, 25)
        Me.FechaInicial.TabIndex = 74
        Me.FechaInicial.Text = "1"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarFechaFinal
        '
        Me.FinalDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateSearchButton.CausesValidation = False
        Me.FinalDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateSearchButton.Location = New System.Drawing.Point(284, 81)
        Me.FinalDateSearchButton.Name = "BuscarFechaFinal"
        Me.FinalDateSearchButton.Size = New System.Drawing.Size(60, 25)
        Me.FinalDateSearchButton.TabIndex = 75
        Me.FinalDateSearchButton.TabStop = False
        Me.FinalDateSearchButton.Text = ". . ."
        Me.FinalDateSearchButton.UseVisualStyleBackColor = False
        '
        'FechaFinal
        '
        Me.FinalDateFormat.BackColor = System.Drawing.Color.White
        Me.FinalDateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalDateFormat.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateFormat.Location = New System.Drawing.Point(153, 81)
        Me.FinalDateFormat.Name = "FechaFinal"
        Me.FinalDateFormat.Size = New System.Drawing.Size(123, 25)
        Me.FinalDateFormat.TabIndex = 76
        Me.FinalDateFormat.Text = "1"
        Me.FinalDateFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinalDateFormat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.FinalDateFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.FinalDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.InitialDateLabel)
        Me.GroupBox1.Controls.Add(Me.FinalDateFormat)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.InitialDateSearchButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 254)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 132)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fechas de reenvío"
        '
        'ShipmentsConsoleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 50
        Me.CaptionFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(965, 467)
        Me.Controls.Add(Me.SyncNowButton)
        Me.Controls.Add(Me.ForcedResendButton)
        Me.Controls.Add(Me.ResendIfDiscrepanciesButton)
        Me.Controls.Add(Me.ExitButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormGirNET_Consola"
        Me.Text = "BUSINESS INTELLIGENCE - CONSOLA ENVÍOS"
        Me.Controls.SetChildIndex(Me.ExitButton, 0)
        Me.Controls.SetChildIndex(Me.ResendIfDiscrepanciesButton, 0)
        Me.Controls.SetChildIndex(Me.ForcedResendButton, 0)
        Me.Controls.SetChildIndex(Me.SyncNowButton, 0)
        Me.Controls.SetChildIndex(Me.PanelPpal, 0)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InitialDateLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SessionListView As System.Windows.Forms.ListView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ResendIfDiscrepanciesButton As CapaRecursos.BotonNaranja
    Friend WithEvents ForcedResendButton As CapaRecursos.BotonNaranja
    Friend WithEvents SyncNowButton As CapaRecursos.BotonNaranja
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ErrorsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InitialDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents FinalDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FinalDateFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
