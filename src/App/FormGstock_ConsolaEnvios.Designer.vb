<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGstock_ConsolaEnvios
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFechaInicial = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdSalir = New CapaRecursos.BotonNaranja()
        Me.cmdReenviarEntreFechas = New CapaRecursos.BotonNaranja()
        Me.cmdSincronizarAhora = New CapaRecursos.BotonNaranja()
        Me.txtErrores = New System.Windows.Forms.TextBox()
        Me.BuscarFechaInicial = New CapaUtil.TellaNoBotonClick()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.BuscarFechaFinal = New CapaUtil.TellaNoBotonClick()
        Me.FechaFinal = New CapaUtil.TellaNoLabelFormat()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Controls.Add(Me.GroupBox1)
        Me.PanelPpal.Controls.Add(Me.txtErrores)
        Me.PanelPpal.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelPpal.Size = New System.Drawing.Size(808, 375)
        '
        'lblFechaInicial
        '
        Me.lblFechaInicial.AutoSize = True
        Me.lblFechaInicial.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaInicial.Location = New System.Drawing.Point(20, 49)
        Me.lblFechaInicial.Name = "lblFechaInicial"
        Me.lblFechaInicial.Size = New System.Drawing.Size(49, 18)
        Me.lblFechaInicial.TabIndex = 25
        Me.lblFechaInicial.Text = "Inicial"
        Me.lblFechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Final"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSalir
        '
        Me.cmdSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdSalir.BackColor = System.Drawing.Color.Transparent
        Me.cmdSalir.ConHover = True
        Me.cmdSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdSalir.Image = Nothing
        Me.cmdSalir.Location = New System.Drawing.Point(627, 391)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(159, 44)
        Me.cmdSalir.TabIndex = 82
        Me.cmdSalir.Text = "Salir"
        Me.cmdSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdReenviarEntreFechas
        '
        Me.cmdReenviarEntreFechas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmdReenviarEntreFechas.BackColor = System.Drawing.Color.Transparent
        Me.cmdReenviarEntreFechas.ConHover = True
        Me.cmdReenviarEntreFechas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdReenviarEntreFechas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReenviarEntreFechas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdReenviarEntreFechas.Image = Nothing
        Me.cmdReenviarEntreFechas.Location = New System.Drawing.Point(82, 134)
        Me.cmdReenviarEntreFechas.Name = "cmdReenviarEntreFechas"
        Me.cmdReenviarEntreFechas.Size = New System.Drawing.Size(159, 44)
        Me.cmdReenviarEntreFechas.TabIndex = 85
        Me.cmdReenviarEntreFechas.Text = "Reenvío forzado"
        Me.cmdReenviarEntreFechas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSincronizarAhora
        '
        Me.cmdSincronizarAhora.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdSincronizarAhora.BackColor = System.Drawing.Color.Transparent
        Me.cmdSincronizarAhora.ConHover = True
        Me.cmdSincronizarAhora.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdSincronizarAhora.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSincronizarAhora.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.cmdSincronizarAhora.Image = Nothing
        Me.cmdSincronizarAhora.Location = New System.Drawing.Point(79, 50)
        Me.cmdSincronizarAhora.Name = "cmdSincronizarAhora"
        Me.cmdSincronizarAhora.Size = New System.Drawing.Size(159, 44)
        Me.cmdSincronizarAhora.TabIndex = 86
        Me.cmdSincronizarAhora.Text = "Sincronizar ahora"
        Me.cmdSincronizarAhora.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtErrores
        '
        Me.txtErrores.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtErrores.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrores.Location = New System.Drawing.Point(362, 18)
        Me.txtErrores.Multiline = True
        Me.txtErrores.Name = "txtErrores"
        Me.txtErrores.ReadOnly = True
        Me.txtErrores.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtErrores.Size = New System.Drawing.Size(425, 339)
        Me.txtErrores.TabIndex = 1
        '
        'BuscarFechaInicial
        '
        Me.BuscarFechaInicial.BackColor = System.Drawing.Color.Transparent
        Me.BuscarFechaInicial.CausesValidation = False
        Me.BuscarFechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarFechaInicial.Location = New System.Drawing.Point(226, 46)
        Me.BuscarFechaInicial.Name = "BuscarFechaInicial"
        Me.BuscarFechaInicial.Size = New System.Drawing.Size(60, 25)
        Me.BuscarFechaInicial.TabIndex = 73
        Me.BuscarFechaInicial.TabStop = False
        Me.BuscarFechaInicial.Text = ". . ."
        Me.BuscarFechaInicial.UseVisualStyleBackColor = False
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.White
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(95, 46)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(123, 25)
        Me.FechaInicial.TabIndex = 74
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = Nothing
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'BuscarFechaFinal
        '
        Me.BuscarFechaFinal.BackColor = System.Drawing.Color.Transparent
        Me.BuscarFechaFinal.CausesValidation = False
        Me.BuscarFechaFinal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarFechaFinal.Location = New System.Drawing.Point(226, 81)
        Me.BuscarFechaFinal.Name = "BuscarFechaFinal"
        Me.BuscarFechaFinal.Size = New System.Drawing.Size(60, 25)
        Me.BuscarFechaFinal.TabIndex = 75
        Me.BuscarFechaFinal.TabStop = False
        Me.BuscarFechaFinal.Text = ". . ."
        Me.BuscarFechaFinal.UseVisualStyleBackColor = False
        '
        'FechaFinal
        '
        Me.FechaFinal.BackColor = System.Drawing.Color.White
        Me.FechaFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaFinal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaFinal.Location = New System.Drawing.Point(95, 81)
        Me.FechaFinal.Name = "FechaFinal"
        Me.FechaFinal.Size = New System.Drawing.Size(123, 25)
        Me.FechaFinal.TabIndex = 76
        Me.FechaFinal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaFinal.Value = Nothing
        Me.FechaFinal.VerFechaLimite = New Date(CType(0, Long))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.BuscarFechaFinal)
        Me.GroupBox1.Controls.Add(Me.cmdReenviarEntreFechas)
        Me.GroupBox1.Controls.Add(Me.lblFechaInicial)
        Me.GroupBox1.Controls.Add(Me.FechaFinal)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BuscarFechaInicial)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 205)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fechas de reenvío"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdSincronizarAhora)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 214)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 146)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        '
        'FormGstock_ConsolaEnvios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionBarHeight = 50
        Me.CaptionFont = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(808, 444)
        Me.Controls.Add(Me.cmdSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormGstock_ConsolaEnvios"
        Me.Text = "GSTOCK - CONSOLA ENVÍOS"
        Me.Controls.SetChildIndex(Me.cmdSalir, 0)
        Me.Controls.SetChildIndex(Me.PanelPpal, 0)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFechaInicial As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSalir As CapaRecursos.BotonNaranja
    Friend WithEvents cmdReenviarEntreFechas As CapaRecursos.BotonNaranja
    Friend WithEvents cmdSincronizarAhora As CapaRecursos.BotonNaranja
    Friend WithEvents txtErrores As System.Windows.Forms.TextBox
    Friend WithEvents BuscarFechaInicial As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BuscarFechaFinal As CapaUtil.TellaNoBotonClick
    Friend WithEvents FechaFinal As CapaUtil.TellaNoLabelFormat
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
End Class
