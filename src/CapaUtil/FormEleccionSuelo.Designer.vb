<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEleccionSuelo
    Inherits FormBaseVisualConPie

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SalonDemo = New CapaUtil.Salon()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ZBotonNuevoMosaico = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrackBarDetalleTextura = New System.Windows.Forms.TrackBar()
        Me.ZBotonMenosDetalle = New CapaUtil.TellaNoBotonClick()
        Me.ZBotonMasDetalle = New CapaUtil.TellaNoBotonClick()
        Me.ZBotonColorMosaico = New CapaUtil.TellaNoBotonClick()
        Me.ButtonSuelo2 = New CapaUtil.TellaNoBotonClick()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ZBotonMenosIntensidadColor = New CapaUtil.TellaNoBotonClick()
        Me.TrackBarIntensidadColor = New System.Windows.Forms.TrackBar()
        Me.ZBotonMasIntensidadColor = New CapaUtil.TellaNoBotonClick()
        Me.ButtonSuelo1 = New CapaUtil.TellaNoBotonClick()
        Me.OpenFileDialogImagen = New System.Windows.Forms.OpenFileDialog()
        Me.ZBotonAceptar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonCancelar = New CapaUtil.TellaNoBotonSinFoco()
        Me.ZBotonImagen = New CapaUtil.TellaNoBotonClick()
        Me.ZBotonColor = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBarDetalleTextura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBarIntensidadColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ZBotonAceptar)
        Me.PanelPie.Controls.Add(Me.ZBotonCancelar)
        Me.PanelPie.Location = New System.Drawing.Point(0, 319)
        Me.PanelPie.Size = New System.Drawing.Size(703, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(703, 388)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SalonDemo)
        Me.GroupBox1.Location = New System.Drawing.Point(450, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(233, 294)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PREVISUALIZACIÓN"
        '
        'SalonDemo
        '
        Me.SalonDemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SalonDemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SalonDemo.Location = New System.Drawing.Point(3, 17)
        Me.SalonDemo.MinimumSize = New System.Drawing.Size(100, 100)
        Me.SalonDemo.MostrarComensalesSentados = False
        Me.SalonDemo.Name = "SalonDemo"
        Me.SalonDemo.PosicionAutomaticaAlInsertar = True
        Me.SalonDemo.Size = New System.Drawing.Size(227, 274)
        Me.SalonDemo.TabIndex = 0
        Me.SalonDemo.zColorComprobante = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.SalonDemo.zColorFacturada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.SalonDemo.zColorOcupada = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SalonDemo.zControlSeleccionado = Nothing
        Me.SalonDemo.zDetalleTextura = 1.0R
        Me.SalonDemo.zIntensidadColor = CType(64, Short)
        Me.SalonDemo.zModoEdicion = True
        Me.SalonDemo.zRecursoFondoSalon = CapaUtil.Salon.EnumRecursosFondoSalon.Ninguno
        Me.SalonDemo.zRutaImagenFondo = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ZBotonNuevoMosaico)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.ZBotonColorMosaico)
        Me.GroupBox2.Controls.Add(Me.ButtonSuelo2)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.ButtonSuelo1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(435, 231)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "MOSAICO"
        '
        'ZBotonNuevoMosaico
        '
        Me.ZBotonNuevoMosaico.CausesValidation = False
        Me.ZBotonNuevoMosaico.Location = New System.Drawing.Point(324, 18)
        Me.ZBotonNuevoMosaico.Name = "ZBotonNuevoMosaico"
        Me.ZBotonNuevoMosaico.Size = New System.Drawing.Size(101, 67)
        Me.ZBotonNuevoMosaico.TabIndex = 12
        Me.ZBotonNuevoMosaico.TabStop = False
        Me.ZBotonNuevoMosaico.Text = "NUEVO MOSAICO"
        Me.ZBotonNuevoMosaico.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrackBarDetalleTextura)
        Me.GroupBox3.Controls.Add(Me.ZBotonMenosDetalle)
        Me.GroupBox3.Controls.Add(Me.ZBotonMasDetalle)
        Me.GroupBox3.Location = New System.Drawing.Point(1, 86)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(433, 69)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DETALLE DEL MOSAICO"
        '
        'TrackBarDetalleTextura
        '
        Me.TrackBarDetalleTextura.Location = New System.Drawing.Point(57, 18)
        Me.TrackBarDetalleTextura.Minimum = 1
        Me.TrackBarDetalleTextura.Name = "TrackBarDetalleTextura"
        Me.TrackBarDetalleTextura.Size = New System.Drawing.Size(320, 45)
        Me.TrackBarDetalleTextura.TabIndex = 7
        Me.TrackBarDetalleTextura.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarDetalleTextura.Value = 10
        '
        'ZBotonMenosDetalle
        '
        Me.ZBotonMenosDetalle.CausesValidation = False
        Me.ZBotonMenosDetalle.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMenosDetalle.Location = New System.Drawing.Point(6, 18)
        Me.ZBotonMenosDetalle.Name = "ZBotonMenosDetalle"
        Me.ZBotonMenosDetalle.Size = New System.Drawing.Size(45, 45)
        Me.ZBotonMenosDetalle.TabIndex = 13
        Me.ZBotonMenosDetalle.TabStop = False
        Me.ZBotonMenosDetalle.Text = "-"
        Me.ZBotonMenosDetalle.UseVisualStyleBackColor = True
        '
        'ZBotonMasDetalle
        '
        Me.ZBotonMasDetalle.CausesValidation = False
        Me.ZBotonMasDetalle.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMasDetalle.Location = New System.Drawing.Point(379, 18)
        Me.ZBotonMasDetalle.Name = "ZBotonMasDetalle"
        Me.ZBotonMasDetalle.Size = New System.Drawing.Size(45, 45)
        Me.ZBotonMasDetalle.TabIndex = 14
        Me.ZBotonMasDetalle.TabStop = False
        Me.ZBotonMasDetalle.Text = "+"
        Me.ZBotonMasDetalle.UseVisualStyleBackColor = True
        '
        'ZBotonColorMosaico
        '
        Me.ZBotonColorMosaico.CausesValidation = False
        Me.ZBotonColorMosaico.Location = New System.Drawing.Point(217, 18)
        Me.ZBotonColorMosaico.Name = "ZBotonColorMosaico"
        Me.ZBotonColorMosaico.Size = New System.Drawing.Size(101, 67)
        Me.ZBotonColorMosaico.TabIndex = 11
        Me.ZBotonColorMosaico.TabStop = False
        Me.ZBotonColorMosaico.Text = "COLOR MOSAICO"
        Me.ZBotonColorMosaico.UseVisualStyleBackColor = True
        '
        'ButtonSuelo2
        '
        Me.ButtonSuelo2.BackgroundImage = My.Resources.Resources.suelo13
        Me.ButtonSuelo2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSuelo2.CausesValidation = False
        Me.ButtonSuelo2.Location = New System.Drawing.Point(110, 18)
        Me.ButtonSuelo2.Name = "ButtonSuelo2"
        Me.ButtonSuelo2.Size = New System.Drawing.Size(101, 67)
        Me.ButtonSuelo2.TabIndex = 2
        Me.ButtonSuelo2.TabStop = False
        Me.ButtonSuelo2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ZBotonMenosIntensidadColor)
        Me.GroupBox4.Controls.Add(Me.TrackBarIntensidadColor)
        Me.GroupBox4.Controls.Add(Me.ZBotonMasIntensidadColor)
        Me.GroupBox4.Location = New System.Drawing.Point(1, 159)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(433, 69)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "INTENSIDAD COLOR"
        '
        'ZBotonMenosIntensidadColor
        '
        Me.ZBotonMenosIntensidadColor.CausesValidation = False
        Me.ZBotonMenosIntensidadColor.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMenosIntensidadColor.Location = New System.Drawing.Point(6, 18)
        Me.ZBotonMenosIntensidadColor.Name = "ZBotonMenosIntensidadColor"
        Me.ZBotonMenosIntensidadColor.Size = New System.Drawing.Size(45, 45)
        Me.ZBotonMenosIntensidadColor.TabIndex = 16
        Me.ZBotonMenosIntensidadColor.TabStop = False
        Me.ZBotonMenosIntensidadColor.Text = "-"
        Me.ZBotonMenosIntensidadColor.UseVisualStyleBackColor = True
        '
        'TrackBarIntensidadColor
        '
        Me.TrackBarIntensidadColor.LargeChange = 16
        Me.TrackBarIntensidadColor.Location = New System.Drawing.Point(55, 18)
        Me.TrackBarIntensidadColor.Maximum = 255
        Me.TrackBarIntensidadColor.Name = "TrackBarIntensidadColor"
        Me.TrackBarIntensidadColor.Size = New System.Drawing.Size(320, 45)
        Me.TrackBarIntensidadColor.SmallChange = 16
        Me.TrackBarIntensidadColor.TabIndex = 7
        Me.TrackBarIntensidadColor.TickFrequency = 16
        Me.TrackBarIntensidadColor.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarIntensidadColor.Value = 64
        '
        'ZBotonMasIntensidadColor
        '
        Me.ZBotonMasIntensidadColor.CausesValidation = False
        Me.ZBotonMasIntensidadColor.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonMasIntensidadColor.Location = New System.Drawing.Point(379, 18)
        Me.ZBotonMasIntensidadColor.Name = "ZBotonMasIntensidadColor"
        Me.ZBotonMasIntensidadColor.Size = New System.Drawing.Size(45, 45)
        Me.ZBotonMasIntensidadColor.TabIndex = 15
        Me.ZBotonMasIntensidadColor.TabStop = False
        Me.ZBotonMasIntensidadColor.Text = "+"
        Me.ZBotonMasIntensidadColor.UseVisualStyleBackColor = True
        '
        'ButtonSuelo1
        '
        Me.ButtonSuelo1.BackgroundImage = My.Resources.Resources.suelo44
        Me.ButtonSuelo1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSuelo1.CausesValidation = False
        Me.ButtonSuelo1.Location = New System.Drawing.Point(5, 18)
        Me.ButtonSuelo1.Name = "ButtonSuelo1"
        Me.ButtonSuelo1.Size = New System.Drawing.Size(101, 67)
        Me.ButtonSuelo1.TabIndex = 1
        Me.ButtonSuelo1.TabStop = False
        Me.ButtonSuelo1.UseVisualStyleBackColor = True
        '
        'ZBotonAceptar
        '
        Me.ZBotonAceptar.Appearance = Appearance1
        Me.ZBotonAceptar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonAceptar.ConHover = True
        Me.ZBotonAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.ZBotonAceptar.Image = Nothing
        Me.ZBotonAceptar.Location = New System.Drawing.Point(532, 14)
        Me.ZBotonAceptar.Name = "ZBotonAceptar"
        Me.ZBotonAceptar.PressedAppearance = Appearance1
        Me.ZBotonAceptar.Size = New System.Drawing.Size(150, 39)
        Me.ZBotonAceptar.TabIndex = 16
        Me.ZBotonAceptar.Text = "ACEPTAR"
        Me.ZBotonAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonAceptar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ZBotonCancelar
        '
        Me.ZBotonCancelar.Appearance = Appearance2
        Me.ZBotonCancelar.BackColor = System.Drawing.Color.Transparent
        Me.ZBotonCancelar.ConHover = True
        Me.ZBotonCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ZBotonCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZBotonCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ZBotonCancelar.Image = Nothing
        Me.ZBotonCancelar.Location = New System.Drawing.Point(18, 14)
        Me.ZBotonCancelar.Name = "ZBotonCancelar"
        Me.ZBotonCancelar.PressedAppearance = Appearance2
        Me.ZBotonCancelar.Size = New System.Drawing.Size(150, 39)
        Me.ZBotonCancelar.TabIndex = 15
        Me.ZBotonCancelar.Text = "CANCELAR"
        Me.ZBotonCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZBotonCancelar.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ZBotonImagen
        '
        Me.ZBotonImagen.CausesValidation = False
        Me.ZBotonImagen.Location = New System.Drawing.Point(121, 247)
        Me.ZBotonImagen.Name = "ZBotonImagen"
        Me.ZBotonImagen.Size = New System.Drawing.Size(97, 50)
        Me.ZBotonImagen.TabIndex = 14
        Me.ZBotonImagen.TabStop = False
        Me.ZBotonImagen.Text = "IMAGEN"
        Me.ZBotonImagen.UseVisualStyleBackColor = True
        '
        'ZBotonColor
        '
        Me.ZBotonColor.CausesValidation = False
        Me.ZBotonColor.Location = New System.Drawing.Point(10, 247)
        Me.ZBotonColor.Name = "ZBotonColor"
        Me.ZBotonColor.Size = New System.Drawing.Size(97, 50)
        Me.ZBotonColor.TabIndex = 13
        Me.ZBotonColor.TabStop = False
        Me.ZBotonColor.Text = "COLOR"
        Me.ZBotonColor.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ZBotonImagen)
        Me.Panel1.Controls.Add(Me.ZBotonColor)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(690, 307)
        Me.Panel1.TabIndex = 15
        '
        'FormEleccionSuelo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 388)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(700, 350)
        Me.Name = "FormEleccionSuelo"
        Me.ShowInTaskbar = False
        Me.Text = "ELECCIÓN DE SUELO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBarDetalleTextura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBarIntensidadColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ButtonSuelo1 As TellaNoBotonClick
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSuelo2 As TellaNoBotonClick
    Friend WithEvents TrackBarDetalleTextura As System.Windows.Forms.TrackBar
    Protected WithEvents OpenFileDialogImagen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBarIntensidadColor As System.Windows.Forms.TrackBar
    Friend WithEvents ZBotonCancelar As TellaNoBotonSinFoco
    Friend WithEvents ZBotonAceptar As TellaNoBotonSinFoco
    Public WithEvents SalonDemo As Salon
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ZBotonNuevoMosaico As TellaNoBotonClick
    Friend WithEvents ZBotonMenosDetalle As TellaNoBotonClick
    Friend WithEvents ZBotonMasDetalle As TellaNoBotonClick
    Friend WithEvents ZBotonColorMosaico As TellaNoBotonClick
    Friend WithEvents ZBotonMenosIntensidadColor As TellaNoBotonClick
    Friend WithEvents ZBotonMasIntensidadColor As TellaNoBotonClick
    Friend WithEvents ZBotonColor As TellaNoBotonClick
    Friend WithEvents ZBotonImagen As TellaNoBotonClick
End Class
