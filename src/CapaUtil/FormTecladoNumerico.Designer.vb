<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormTecladoNumerico
    Inherits Syncfusion.Windows.Forms.MetroForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Calculadora = New CapaUtil.zCalculadora()
        Me.BtnAceptar = New CapaRecursos.BotonNaranja()
        Me.BtnCancelar = New CapaRecursos.BotonNaranja()
        Me.LabelSubtitulo = New System.Windows.Forms.Label()
        Me.LabelSubtituloDer = New System.Windows.Forms.Label()
        Me.PanelPie = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.SuspendLayout()
        '
        'Calculadora
        '
        Me.Calculadora.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculadora.AnguloGradienteTeclas = 40.0!
        Me.Calculadora.BackColor = System.Drawing.Color.Black
        Me.Calculadora.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Calculadora.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculadora.BackColorTeclas = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Calculadora.BordeExternoTeclas = 3
        Me.Calculadora.BordeInternoTeclas = 2
        Me.Calculadora.BorderColor = System.Drawing.Color.Navy
        Me.Calculadora.BorderRadius = 0
        Me.Calculadora.BorderSize = 1
        Me.Calculadora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculadora.CerosALaIzquierda = False
        Me.Calculadora.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculadora.ColorTexto = System.Drawing.Color.Empty
        Me.Calculadora.EnabledTeclas = True
        Me.Calculadora.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Grafico
        Me.Calculadora.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.SimpleCuadrado
        Me.Calculadora.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculadora.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculadora.LabCal = ""
        Me.Calculadora.Location = New System.Drawing.Point(11, 37)
        Me.Calculadora.MargenDer = 3
        Me.Calculadora.MargenInf = 3
        Me.Calculadora.MargenIzq = 3
        Me.Calculadora.MargenSup = 2
        Me.Calculadora.Name = "Calculadora"
        Me.Calculadora.PantallaHeight = 25
        Me.Calculadora.PantallaVisible = True
        Me.Calculadora.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculadora.RadioTeclas = 4
        Me.Calculadora.SeparacionVerBtn = 0
        Me.Calculadora.SeparacionVerPant = 3
        Me.Calculadora.SeperacionHorBtn = 0
        Me.Calculadora.Size = New System.Drawing.Size(255, 237)
        Me.Calculadora.TabIndex = 0
        Me.Calculadora.TabStop = False
        Me.Calculadora.TamanyoSombraTeclas = 2
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.BackColor = System.Drawing.Color.Transparent
        Me.BtnAceptar.ConHover = True
        Me.BtnAceptar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.BtnAceptar.Image = Nothing
        Me.BtnAceptar.Location = New System.Drawing.Point(144, 13)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(122, 45)
        Me.BtnAceptar.TabIndex = 64
        Me.BtnAceptar.Text = "Aceptar"
        Me.BtnAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancelar.ConHover = True
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.BtnCancelar.Image = Nothing
        Me.BtnCancelar.Location = New System.Drawing.Point(14, 13)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(122, 45)
        Me.BtnCancelar.TabIndex = 65
        Me.BtnCancelar.Text = "Cancelar"
        Me.BtnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSubtitulo
        '
        Me.LabelSubtitulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSubtitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSubtitulo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubtitulo.ForeColor = System.Drawing.Color.Black
        Me.LabelSubtitulo.Location = New System.Drawing.Point(12, 10)
        Me.LabelSubtitulo.Name = "LabelSubtitulo"
        Me.LabelSubtitulo.Size = New System.Drawing.Size(196, 21)
        Me.LabelSubtitulo.TabIndex = 67
        Me.LabelSubtitulo.Text = "FULANITO"
        Me.LabelSubtitulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSubtituloDer
        '
        Me.LabelSubtituloDer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSubtituloDer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSubtituloDer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubtituloDer.ForeColor = System.Drawing.Color.Black
        Me.LabelSubtituloDer.Location = New System.Drawing.Point(208, 10)
        Me.LabelSubtituloDer.Name = "LabelSubtituloDer"
        Me.LabelSubtituloDer.Size = New System.Drawing.Size(57, 21)
        Me.LabelSubtituloDer.TabIndex = 68
        Me.LabelSubtituloDer.Text = "888.88 €"
        Me.LabelSubtituloDer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelPie
        '
        Me.PanelPie.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelPie.Controls.Add(Me.BtnCancelar)
        Me.PanelPie.Controls.Add(Me.BtnAceptar)
        Me.PanelPie.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPie.Location = New System.Drawing.Point(0, 280)
        Me.PanelPie.Name = "PanelPie"
        Me.PanelPie.Size = New System.Drawing.Size(277, 69)
        Me.PanelPie.TabIndex = 70
        '
        'FormTecladoNumerico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BorderColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BorderThickness = 4
        Me.CaptionBarColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(277, 349)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelPie)
        Me.Controls.Add(Me.LabelSubtituloDer)
        Me.Controls.Add(Me.Calculadora)
        Me.Controls.Add(Me.LabelSubtitulo)
        Me.DropShadow = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MetroColor = System.Drawing.Color.Empty
        Me.MinimizeBox = False
        Me.Name = "FormTecladoNumerico"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ShowMaximizeBox = False
        Me.ShowMinimizeBox = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Título"
        Me.PanelPie.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculadora As zCalculadora
    Friend WithEvents BtnAceptar As CapaRecursos.BotonNaranja
    Friend WithEvents BtnCancelar As CapaRecursos.BotonNaranja
    Friend WithEvents LabelSubtitulo As System.Windows.Forms.Label
    Friend WithEvents LabelSubtituloDer As System.Windows.Forms.Label
    Friend WithEvents PanelPie As Panel
End Class
