<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpcionesLineaGridVending
  Inherits System.Windows.Forms.UserControl

  'UserControl overrides dispose to clean up the component list.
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

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
    Me.BotonImagenYSubtituloMas = New CapaUtil.BotonImagenYSubtitulo()
    Me.BotonImagenYSubtituloMenos = New CapaUtil.BotonImagenYSubtitulo()
    Me.BotonImagenYSubtituloBorrar = New CapaUtil.BotonImagenYSubtitulo()
    Me.BotonImagenYSubtituloEditar = New CapaUtil.BotonImagenYSubtitulo()
    Me.BotonImagenYSubtituloCerrar = New CapaUtil.BotonImagenYSubtitulo()
    Me.FlowLayoutPanel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'FlowLayoutPanel1
    '
    Me.FlowLayoutPanel1.AutoSize = True
    Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
    Me.FlowLayoutPanel1.Controls.Add(Me.BotonImagenYSubtituloMas)
    Me.FlowLayoutPanel1.Controls.Add(Me.BotonImagenYSubtituloMenos)
    Me.FlowLayoutPanel1.Controls.Add(Me.BotonImagenYSubtituloBorrar)
    Me.FlowLayoutPanel1.Controls.Add(Me.BotonImagenYSubtituloEditar)
    Me.FlowLayoutPanel1.Controls.Add(Me.BotonImagenYSubtituloCerrar)
    Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
    Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
    Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
    Me.FlowLayoutPanel1.Size = New System.Drawing.Size(642, 116)
    Me.FlowLayoutPanel1.TabIndex = 3
    '
    'BotonImagenYSubtituloMas
    '
    Me.BotonImagenYSubtituloMas.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.BotonImagenYSubtituloMas.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BotonImagenYSubtituloMas.Imagen = My.Resources.ResourcesVending.ic_mas_verde
    Me.BotonImagenYSubtituloMas.Location = New System.Drawing.Point(20, 10)
    Me.BotonImagenYSubtituloMas.Margin = New System.Windows.Forms.Padding(20, 10, 10, 10)
    Me.BotonImagenYSubtituloMas.Name = "BotonImagenYSubtituloMas"
    Me.BotonImagenYSubtituloMas.Size = New System.Drawing.Size(96, 96)
    Me.BotonImagenYSubtituloMas.ImagenEscala = 0.86!
    Me.BotonImagenYSubtituloMas.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.BotonImagenYSubtituloMas.TabIndex = 14
    Me.BotonImagenYSubtituloMas.Text = "Añadir"
    '
    'BotonImagenYSubtituloMenos
    '
    Me.BotonImagenYSubtituloMenos.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.BotonImagenYSubtituloMenos.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BotonImagenYSubtituloMenos.Imagen = My.Resources.ResourcesVending.ic_menos_rojo
    Me.BotonImagenYSubtituloMenos.Location = New System.Drawing.Point(136, 10)
    Me.BotonImagenYSubtituloMenos.Margin = New System.Windows.Forms.Padding(10)
    Me.BotonImagenYSubtituloMenos.Name = "BotonImagenYSubtituloMenos"
    Me.BotonImagenYSubtituloMenos.Size = New System.Drawing.Size(96, 96)
    Me.BotonImagenYSubtituloMenos.ImagenEscala = 0.86!
    Me.BotonImagenYSubtituloMenos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.BotonImagenYSubtituloMenos.TabIndex = 15
    Me.BotonImagenYSubtituloMenos.Text = "Quitar"
    '
    'BotonImagenYSubtituloBorrar
    '
    Me.BotonImagenYSubtituloBorrar.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.BotonImagenYSubtituloBorrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BotonImagenYSubtituloBorrar.Imagen = My.Resources.ResourcesVending.ic_delete
    Me.BotonImagenYSubtituloBorrar.Location = New System.Drawing.Point(252, 10)
    Me.BotonImagenYSubtituloBorrar.Margin = New System.Windows.Forms.Padding(10)
    Me.BotonImagenYSubtituloBorrar.Name = "BotonImagenYSubtituloBorrar"
    Me.BotonImagenYSubtituloBorrar.Size = New System.Drawing.Size(96, 96)
    Me.BotonImagenYSubtituloBorrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.BotonImagenYSubtituloBorrar.TabIndex = 16
    Me.BotonImagenYSubtituloBorrar.Text = "Borrar"
    '
    'BotonImagenYSubtituloEditar
    '
    Me.BotonImagenYSubtituloEditar.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.BotonImagenYSubtituloEditar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BotonImagenYSubtituloEditar.Imagen = My.Resources.ResourcesVending.ic_pen_verde
    Me.BotonImagenYSubtituloEditar.Location = New System.Drawing.Point(368, 10)
    Me.BotonImagenYSubtituloEditar.Margin = New System.Windows.Forms.Padding(10)
    Me.BotonImagenYSubtituloEditar.Name = "BotonImagenYSubtituloEditar"
    Me.BotonImagenYSubtituloEditar.Size = New System.Drawing.Size(138, 96)
    Me.BotonImagenYSubtituloEditar.ImagenEscala = 0.89!
    Me.BotonImagenYSubtituloEditar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.BotonImagenYSubtituloEditar.TabIndex = 18
    Me.BotonImagenYSubtituloEditar.Text = "Modificar"
    '
    'BotonImagenYSubtituloCerrar
    '
    Me.BotonImagenYSubtituloCerrar.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.BotonImagenYSubtituloCerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BotonImagenYSubtituloCerrar.Imagen = My.Resources.ResourcesVending.ic_logout_negro
    Me.BotonImagenYSubtituloCerrar.Location = New System.Drawing.Point(526, 10)
    Me.BotonImagenYSubtituloCerrar.Margin = New System.Windows.Forms.Padding(10, 10, 20, 10)
    Me.BotonImagenYSubtituloCerrar.Name = "BotonImagenYSubtituloCerrar"
    Me.BotonImagenYSubtituloCerrar.Size = New System.Drawing.Size(96, 96)
    Me.BotonImagenYSubtituloCerrar.ImagenEscala = 0.93!
    Me.BotonImagenYSubtituloCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.BotonImagenYSubtituloCerrar.TabIndex = 17
    Me.BotonImagenYSubtituloCerrar.Text = "Cerrar"
    '
    'OpcionesLineaGridVending
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSize = True
    Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.BackColor = System.Drawing.Color.Transparent
    Me.Controls.Add(Me.FlowLayoutPanel1)
    Me.DoubleBuffered = True
    Me.Margin = New System.Windows.Forms.Padding(0)
    Me.Name = "OpcionesLineaGridVending"
    Me.Size = New System.Drawing.Size(642, 116)
    Me.FlowLayoutPanel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
  Friend WithEvents BotonImagenYSubtituloMas As CapaUtil.BotonImagenYSubtitulo
  Friend WithEvents BotonImagenYSubtituloMenos As CapaUtil.BotonImagenYSubtitulo
  Friend WithEvents BotonImagenYSubtituloBorrar As CapaUtil.BotonImagenYSubtitulo
  Friend WithEvents BotonImagenYSubtituloCerrar As CapaUtil.BotonImagenYSubtitulo
  Friend WithEvents BotonImagenYSubtituloEditar As CapaUtil.BotonImagenYSubtitulo


End Class
