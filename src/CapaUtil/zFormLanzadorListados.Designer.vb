<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class zFormLanzadorListados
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
        Me.BotonPagMenos = New CapaRecursos.BotonNaranja()
        Me.BotonPagMas = New CapaRecursos.BotonNaranja()
        Me.PanelFondo = New TellaNoPanelDegradado()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BotonSalir = New CapaRecursos.BotonNaranja()
        Me.lblFoco = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BotonPagMenos
        '
        Me.BotonPagMenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonPagMenos.BackColor = System.Drawing.Color.Transparent
        Me.BotonPagMenos.ConHover = True
        Me.BotonPagMenos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPagMenos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPagMenos.Icono = CapaRecursos.BotonNaranja.IconoBoton.Izquierda
        Me.BotonPagMenos.Image = Nothing
        Me.BotonPagMenos.Location = New System.Drawing.Point(850, 13)
        Me.BotonPagMenos.Name = "BotonPagMenos"
        Me.BotonPagMenos.Size = New System.Drawing.Size(45, 45)
        Me.BotonPagMenos.TabIndex = 36
        Me.BotonPagMenos.Text = Nothing
        Me.BotonPagMenos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPagMenos.Visible = False
        '
        'BotonPagMas
        '
        Me.BotonPagMas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonPagMas.BackColor = System.Drawing.Color.Transparent
        Me.BotonPagMas.ConHover = True
        Me.BotonPagMas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonPagMas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonPagMas.Icono = CapaRecursos.BotonNaranja.IconoBoton.Derecha
        Me.BotonPagMas.Image = Nothing
        Me.BotonPagMas.Location = New System.Drawing.Point(921, 13)
        Me.BotonPagMas.Name = "BotonPagMas"
        Me.BotonPagMas.Size = New System.Drawing.Size(45, 45)
        Me.BotonPagMas.TabIndex = 35
        Me.BotonPagMas.Text = Nothing
        Me.BotonPagMas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BotonPagMas.Visible = False
        '
        'PanelFondo
        '
        Me.PanelFondo.BackColor = System.Drawing.SystemColors.Control
        Me.PanelFondo.ColorBorde = System.Drawing.Color.Black
        Me.PanelFondo.ColorDegradado1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelFondo.ColorDegradado2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelFondo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFondo.Location = New System.Drawing.Point(0, 0)
        Me.PanelFondo.Name = "PanelFondo"
        Me.PanelFondo.Size = New System.Drawing.Size(1022, 766)
        Me.PanelFondo.TabIndex = 34
        Me.PanelFondo.TamanyoBorde = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1022, 52)
        Me.lblTitulo.TabIndex = 37
        Me.lblTitulo.Text = "Utilidades"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.BotonSalir)
        Me.Panel1.Controls.Add(Me.lblFoco)
        Me.Panel1.Controls.Add(Me.BotonPagMenos)
        Me.Panel1.Controls.Add(Me.BotonPagMas)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 696)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1022, 70)
        Me.Panel1.TabIndex = 38
        '
        'BotonSalir
        '
        Me.BotonSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BotonSalir.BackColor = System.Drawing.Color.Transparent
        Me.BotonSalir.ConHover = True
        Me.BotonSalir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.BotonSalir.Image = Nothing
        Me.BotonSalir.Location = New System.Drawing.Point(605, 13)
        Me.BotonSalir.MinimumSize = New System.Drawing.Size(122, 45)
        Me.BotonSalir.Name = "BotonSalir"
        Me.BotonSalir.Size = New System.Drawing.Size(122, 45)
        Me.BotonSalir.TabIndex = 35
        Me.BotonSalir.Text = "Salir"
        Me.BotonSalir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFoco
        '
        Me.lblFoco.BackColor = System.Drawing.Color.SlateGray
        Me.lblFoco.Location = New System.Drawing.Point(436, 9)
        Me.lblFoco.Name = "lblFoco"
        Me.lblFoco.Size = New System.Drawing.Size(128, 52)
        Me.lblFoco.TabIndex = 33
        '
        'zFormLanzadorListados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.PanelFondo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "zFormLanzadorListados"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelFondo As TellaNoPanelDegradado
    Friend WithEvents BotonPagMas As CapaRecursos.BotonNaranja
    Friend WithEvents BotonPagMenos As CapaRecursos.BotonNaranja
    Friend WithEvents lblTitulo As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BotonSalir As CapaRecursos.BotonNaranja
    Friend WithEvents lblFoco As Label
End Class
