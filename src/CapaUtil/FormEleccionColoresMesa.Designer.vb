<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEleccionColoresMesa
    Inherits CapaUtil.FormBaseVisualConPie

    'Form overrides dispose to clean up the component list.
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBoxPrevisualizacion = New System.Windows.Forms.GroupBox()
        Me.SalonDemo = New CapaUtil.Salon()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialogImagen = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBoxMesaOcupada = New System.Windows.Forms.GroupBox()
        Me.ButtonColorOcupada = New System.Windows.Forms.Button()
        Me.GroupBoxComprobanteEmitido = New System.Windows.Forms.GroupBox()
        Me.ButtonColorComprobante = New System.Windows.Forms.Button()
        Me.ZBotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.CheckBoxMostrarComensales = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxPagos = New System.Windows.Forms.GroupBox()
        Me.ButtonColorPagos = New System.Windows.Forms.Button()
        Me.CheckBoxMostrarTiempoOcupacion = New System.Windows.Forms.CheckBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBoxPrevisualizacion.SuspendLayout()
        Me.GroupBoxMesaOcupada.SuspendLayout()
        Me.GroupBoxComprobanteEmitido.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxPagos.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Controls.Add(Me.ZBotonAceptar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 343)
        Me.PanelPie.Size = New System.Drawing.Size(569, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(569, 412)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GroupBoxPrevisualizacion
        '
        Me.GroupBoxPrevisualizacion.Controls.Add(Me.SalonDemo)
        Me.GroupBoxPrevisualizacion.Location = New System.Drawing.Point(187, 6)
        Me.GroupBoxPrevisualizacion.Name = "GroupBoxPrevisualizacion"
        Me.GroupBoxPrevisualizacion.Size = New System.Drawing.Size(363, 318)
        Me.GroupBoxPrevisualizacion.TabIndex = 0
        Me.GroupBoxPrevisualizacion.TabStop = False
        Me.GroupBoxPrevisualizacion.Text = "PREVISUALIZACIÓN"
        '
        'SalonDemo
        '
        Me.SalonDemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SalonDemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SalonDemo.Location = New System.Drawing.Point(3, 17)
        Me.SalonDemo.MinimumSize = New System.Drawing.Size(100, 100)
        Me.SalonDemo.MostrarComensalesSentados = False
        Me.SalonDemo.MostrarTiempoOcupacionMesa = False
        Me.SalonDemo.Name = "SalonDemo"
        Me.SalonDemo.PosicionAutomaticaAlInsertar = True
        Me.SalonDemo.Size = New System.Drawing.Size(357, 298)
        Me.SalonDemo.TabIndex = 0
        Me.SalonDemo.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.SalonDemo.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.SalonDemo.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SalonDemo.zControlSeleccionado = Nothing
        Me.SalonDemo.zDetalleTextura = 1.0R
        Me.SalonDemo.zIntensidadColor = 64
        Me.SalonDemo.zModoEdicion = True
        Me.SalonDemo.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Ninguno
        Me.SalonDemo.zRutaImagenFondo = ""
        '
        'GroupBoxMesaOcupada
        '
        Me.GroupBoxMesaOcupada.Controls.Add(Me.ButtonColorOcupada)
        Me.GroupBoxMesaOcupada.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxMesaOcupada.Name = "GroupBoxMesaOcupada"
        Me.GroupBoxMesaOcupada.Size = New System.Drawing.Size(165, 81)
        Me.GroupBoxMesaOcupada.TabIndex = 67
        Me.GroupBoxMesaOcupada.TabStop = False
        Me.GroupBoxMesaOcupada.Text = "MESA OCUPADA"
        '
        'ButtonColorOcupada
        '
        Me.ButtonColorOcupada.BackColor = System.Drawing.Color.White
        Me.ButtonColorOcupada.Location = New System.Drawing.Point(34, 24)
        Me.ButtonColorOcupada.Name = "ButtonColorOcupada"
        Me.ButtonColorOcupada.Size = New System.Drawing.Size(97, 45)
        Me.ButtonColorOcupada.TabIndex = 71
        Me.ButtonColorOcupada.UseVisualStyleBackColor = False
        '
        'GroupBoxComprobanteEmitido
        '
        Me.GroupBoxComprobanteEmitido.Controls.Add(Me.ButtonColorComprobante)
        Me.GroupBoxComprobanteEmitido.Location = New System.Drawing.Point(6, 93)
        Me.GroupBoxComprobanteEmitido.Name = "GroupBoxComprobanteEmitido"
        Me.GroupBoxComprobanteEmitido.Size = New System.Drawing.Size(165, 83)
        Me.GroupBoxComprobanteEmitido.TabIndex = 69
        Me.GroupBoxComprobanteEmitido.TabStop = False
        Me.GroupBoxComprobanteEmitido.Text = "COMPROBANTE EMITIDO"
        '
        'ButtonColorComprobante
        '
        Me.ButtonColorComprobante.BackColor = System.Drawing.Color.Blue
        Me.ButtonColorComprobante.Location = New System.Drawing.Point(33, 24)
        Me.ButtonColorComprobante.Name = "ButtonColorComprobante"
        Me.ButtonColorComprobante.Size = New System.Drawing.Size(97, 45)
        Me.ButtonColorComprobante.TabIndex = 72
        Me.ButtonColorComprobante.UseVisualStyleBackColor = False
        '
        'ZBotonAceptar
        '
        Me.ZBotonAceptar.Appearance = Appearance2
        Me.ZBotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonAceptar.ConHover = True
        Me.ZBotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ZBotonAceptar.Image = Nothing
        Me.ZBotonAceptar.Location = New System.Drawing.Point(402, 12)
        Me.ZBotonAceptar.Name = "ZBotonAceptar"
        Me.ZBotonAceptar.PressedAppearance = Appearance2
        Me.ZBotonAceptar.Size = New System.Drawing.Size(143, 42)
        Me.ZBotonAceptar.TabIndex = 16
        Me.ZBotonAceptar.Text = "ACEPTAR"
        Me.ZBotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Appearance = Appearance4
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(12, 12)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance4
        Me.ZBotonCancelar.Size = New System.Drawing.Size(142, 42)
        Me.ZBotonCancelar.TabIndex = 15
        Me.ZBotonCancelar.Text = "CANCELAR"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'CheckBoxMostrarComensales
        '
        Me.CheckBoxMostrarComensales.AutoSize = True
        Me.CheckBoxMostrarComensales.Location = New System.Drawing.Point(6, 273)
        Me.CheckBoxMostrarComensales.Name = "CheckBoxMostrarComensales"
        Me.CheckBoxMostrarComensales.Size = New System.Drawing.Size(145, 19)
        Me.CheckBoxMostrarComensales.TabIndex = 70
        Me.CheckBoxMostrarComensales.Text = "Mostrar Comensales"
        Me.CheckBoxMostrarComensales.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.CheckBoxMostrarTiempoOcupacion)
        Me.Panel1.Controls.Add(Me.GroupBoxPagos)
        Me.Panel1.Controls.Add(Me.GroupBoxMesaOcupada)
        Me.Panel1.Controls.Add(Me.GroupBoxPrevisualizacion)
        Me.Panel1.Controls.Add(Me.CheckBoxMostrarComensales)
        Me.Panel1.Controls.Add(Me.GroupBoxComprobanteEmitido)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 331)
        Me.Panel1.TabIndex = 71
        '
        'GroupBoxPagos
        '
        Me.GroupBoxPagos.Controls.Add(Me.ButtonColorPagos)
        Me.GroupBoxPagos.Location = New System.Drawing.Point(6, 182)
        Me.GroupBoxPagos.Name = "GroupBoxPagos"
        Me.GroupBoxPagos.Size = New System.Drawing.Size(165, 85)
        Me.GroupBoxPagos.TabIndex = 73
        Me.GroupBoxPagos.TabStop = False
        Me.GroupBoxPagos.Text = "PAGADA PARCIALMENTE"
        '
        'ButtonColorPagos
        '
        Me.ButtonColorPagos.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.ButtonColorPagos.Location = New System.Drawing.Point(33, 25)
        Me.ButtonColorPagos.Name = "ButtonColorPagos"
        Me.ButtonColorPagos.Size = New System.Drawing.Size(97, 45)
        Me.ButtonColorPagos.TabIndex = 72
        Me.ButtonColorPagos.UseVisualStyleBackColor = False
        '
        'CheckBoxMostrarTiempoOcupacion
        '
        Me.CheckBoxMostrarTiempoOcupacion.AutoSize = True
        Me.CheckBoxMostrarTiempoOcupacion.Location = New System.Drawing.Point(6, 298)
        Me.CheckBoxMostrarTiempoOcupacion.Name = "CheckBoxMostrarTiempoOcupacion"
        Me.CheckBoxMostrarTiempoOcupacion.Size = New System.Drawing.Size(180, 19)
        Me.CheckBoxMostrarTiempoOcupacion.TabIndex = 74
        Me.CheckBoxMostrarTiempoOcupacion.Text = "Mostrar Tiempo Ocupación"
        Me.CheckBoxMostrarTiempoOcupacion.UseVisualStyleBackColor = True
        '
        'FormEleccionColoresMesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 412)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "FormEleccionColoresMesa"
        Me.ShowInTaskbar = False
        Me.Text = "OPCIONES MESAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBoxPrevisualizacion.ResumeLayout(False)
        Me.GroupBoxMesaOcupada.ResumeLayout(False)
        Me.GroupBoxComprobanteEmitido.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBoxPagos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxPrevisualizacion As System.Windows.Forms.GroupBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Protected WithEvents OpenFileDialogImagen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ZBotonCancelar As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ZBotonAceptar As CapaUtil.TellaNoBotonSinFoco
    Public WithEvents SalonDemo As CapaUtil.Salon
    Friend WithEvents GroupBoxMesaOcupada As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxComprobanteEmitido As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonColorOcupada As System.Windows.Forms.Button
    Friend WithEvents ButtonColorComprobante As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMostrarComensales As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxPagos As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonColorPagos As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMostrarTiempoOcupacion As System.Windows.Forms.CheckBox
End Class
