<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSubmenu
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitulo = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BotonMasOpciones = New TellaNoBotonSinFoco
        Me.BotonSalir = New TellaNoBotonSinFoco
        Me.PanelFondo = New TellaNoPanelDegradado
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(994, 52)
        Me.lblTitulo.TabIndex = 35
        Me.lblTitulo.Text = "Utilidades"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.BotonMasOpciones)
        Me.Panel1.Controls.Add(Me.BotonSalir)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 584)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(994, 70)
        Me.Panel1.TabIndex = 36
        '
        'BotonMasOpciones
        '
        Me.BotonMasOpciones.Appearance = Appearance24
        Me.BotonMasOpciones.BackColor = System.Drawing.Color.Transparent
        Me.BotonMasOpciones.ConHover = True
        Me.BotonMasOpciones.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonMasOpciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonMasOpciones.Icono = CapaRecursos.BotonNaranja.IconoBoton.FlechaDcha
        Me.BotonMasOpciones.Image = Nothing
        Me.BotonMasOpciones.Location = New System.Drawing.Point(860, 13)
        Me.BotonMasOpciones.MinimumSize = New System.Drawing.Size(122, 45)
        Me.BotonMasOpciones.Name = "BotonMasOpciones"
        Me.BotonMasOpciones.PressedAppearance = Appearance24
        Me.BotonMasOpciones.Size = New System.Drawing.Size(122, 45)
        Me.BotonMasOpciones.TabIndex = 36
        Me.BotonMasOpciones.Text = "Más opciones"
        Me.BotonMasOpciones.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonMasOpciones.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        Me.BotonMasOpciones.Visible = False
        '
        'BotonSalir
        '
        Me.BotonSalir.Appearance = Appearance25
        Me.BotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalir.ConHover = True
        Me.BotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.SalirPrograma
        Me.BotonSalir.Image = Nothing
        Me.BotonSalir.Location = New System.Drawing.Point(439, 13)
        Me.BotonSalir.MinimumSize = New System.Drawing.Size(122, 45)
        Me.BotonSalir.Name = "BotonSalir"
        Me.BotonSalir.PressedAppearance = Appearance25
        Me.BotonSalir.Size = New System.Drawing.Size(122, 45)
        Me.BotonSalir.TabIndex = 35
        Me.BotonSalir.Text = "Salir"
        Me.BotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonSalir.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PanelFondo
        '
        Me.PanelFondo.ColorBorde = System.Drawing.Color.Black
        Me.PanelFondo.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelFondo.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelFondo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFondo.Location = New System.Drawing.Point(0, 0)
        Me.PanelFondo.Name = "PanelFondo"
        Me.PanelFondo.Size = New System.Drawing.Size(994, 654)
        Me.PanelFondo.TabIndex = 34
        Me.PanelFondo.TamanyoBorde = 0
        '
        'FormSubmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(994, 654)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.PanelFondo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormSubmenu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelFondo As TellaNoPanelDegradado
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents BotonSalir As TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BotonMasOpciones As TellaNoBotonSinFoco

End Class
