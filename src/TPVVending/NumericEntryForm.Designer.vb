<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NumericEntryForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NumericEntryForm))
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.CalculatorPanel = New System.Windows.Forms.Panel()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TickTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.BotonTextoImagen()
        Me.AcceptButton = New CapaUtil.BotonTextoImagen()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.CalculatorPanel.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelNumero
        '
        Me.NumberLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.NumberLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(0, 0)
        Me.NumberLabel.Name = "LabelNumero"
        Me.NumberLabel.Size = New System.Drawing.Size(512, 62)
        Me.NumberLabel.TabIndex = 1
        Me.NumberLabel.Text = "555"
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCalculadoraYuds
        '
        Me.CalculatorPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CalculatorPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Controls.Add(Me.NumberLabel)
        Me.CalculatorPanel.Location = New System.Drawing.Point(304, 85)
        Me.CalculatorPanel.Name = "PanelCalculadoraYuds"
        Me.CalculatorPanel.Size = New System.Drawing.Size(514, 395)
        Me.CalculatorPanel.TabIndex = 7
        '
        'LabelSubtitulo
        '
        Me.SubtitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SubtitleLabel.Location = New System.Drawing.Point(0, 58)
        Me.SubtitleLabel.Name = "LabelSubtitulo"
        Me.SubtitleLabel.Size = New System.Drawing.Size(1123, 25)
        Me.SubtitleLabel.TabIndex = 8
        Me.SubtitleLabel.Text = "Label1"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTitulo
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(1123, 58)
        Me.TitleLabel.TabIndex = 9
        Me.TitleLabel.Text = "Inserte Unidades"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TickTimer
        '
        '
        'PanelPPal
        '
        Me.MainPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.ExitButton)
        Me.MainPanel.Controls.Add(Me.AcceptButton)
        Me.MainPanel.Controls.Add(Me.CalculatorPanel)
        Me.MainPanel.Controls.Add(Me.SubtitleLabel)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Location = New System.Drawing.Point(13, 13)
        Me.MainPanel.Name = "PanelPPal"
        Me.MainPanel.Size = New System.Drawing.Size(1123, 583)
        Me.MainPanel.TabIndex = 3
        '
        'BotonSalir
        '
        Me.ExitButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Borde = True
        Me.ExitButton.ColorBorde = System.Drawing.Color.Black
        Me.ExitButton.ColorBordeOle = CType(0, Long)
        Me.ExitButton.ColorBoton = System.Drawing.Color.White
        Me.ExitButton.ColorBotonOle = CType(16777215, Long)
        Me.ExitButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExitButton.ColorBotonPulsadoOle = CType(14737632, Long)
        Me.ExitButton.ColorGradienteAngulo = 90.0!
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.ExitButton.ForeColorOle = CType(3153952, Long)
        Me.ExitButton.Imagen = CType(resources.GetObject("BotonSalir.Imagen"), System.Drawing.Image)
        Me.ExitButton.ImagenDefault = Nothing
        Me.ExitButton.ImagenEscala = 0.75!
        Me.ExitButton.Location = New System.Drawing.Point(911, 485)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Pulsado = False
        Me.ExitButton.RadioEsquinas = 16
        Me.ExitButton.Reflejo = False
        Me.ExitButton.ReflejoAlto = 0.333!
        Me.ExitButton.ReflejoAncho = 4.0!
        Me.ExitButton.ReflejoAngulo = 135.0!
        Me.ExitButton.ReflejoOpacidad = 0.333!
        Me.ExitButton.Size = New System.Drawing.Size(200, 93)
        Me.ExitButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ExitButton.SombraTexto = False
        Me.ExitButton.TabIndex = 84
        Me.ExitButton.TipoBoton = 3
        '
        'AceptarBotonTextoImagen
        '
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.Borde = True
        Me.AcceptButton.ColorBorde = System.Drawing.Color.Black
        Me.AcceptButton.ColorBordeOle = CType(0, Long)
        Me.AcceptButton.ColorBoton = System.Drawing.Color.White
        Me.AcceptButton.ColorBotonOle = CType(16777215, Long)
        Me.AcceptButton.ColorBotonPulsado = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AcceptButton.ColorBotonPulsadoOle = CType(14737632, Long)
        Me.AcceptButton.ColorGradienteAngulo = 90.0!
        Me.AcceptButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcceptButton.ForeColorOle = CType(-2147483630, Long)
        Me.AcceptButton.Imagen = Global.TPVVending.My.Resources.Resources.Image36
        Me.AcceptButton.ImagenDefault = CType(resources.GetObject("AceptarBotonTextoImagen.ImagenDefault"), System.Drawing.Image)
        Me.AcceptButton.ImagenEscala = 0.8!
        Me.AcceptButton.Location = New System.Drawing.Point(304, 485)
        Me.AcceptButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.AcceptButton.Name = "AceptarBotonTextoImagen"
        Me.AcceptButton.Pulsado = False
        Me.AcceptButton.RadioEsquinas = 5
        Me.AcceptButton.Reflejo = True
        Me.AcceptButton.ReflejoAlto = 0.333!
        Me.AcceptButton.ReflejoAncho = 4.0!
        Me.AcceptButton.ReflejoAngulo = 135.0!
        Me.AcceptButton.ReflejoOpacidad = 0.333!
        Me.AcceptButton.Size = New System.Drawing.Size(516, 93)
        Me.AcceptButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AcceptButton.SombraTexto = True
        Me.AcceptButton.TabIndex = 10
        Me.AcceptButton.TipoBoton = 3
        '
        'ZCalculadora1
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.White
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 2
        Me.Calculator.BordeInternoTeclas = 0
        Me.Calculator.BorderColor = System.Drawing.Color.White
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 0
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = "123"
        Me.Calculator.Location = New System.Drawing.Point(0, 62)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Margin = New System.Windows.Forms.Padding(0)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 0
        Me.Calculator.PantallaVisible = False
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 0
        Me.Calculator.SeparacionVerBtn = 5
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 5
        Me.Calculator.Size = New System.Drawing.Size(512, 331)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'FormEntradaNumerica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(1148, 609)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormEntradaNumerica"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unidades"
        Me.CalculatorPanel.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents TickTimer As System.Windows.Forms.Timer
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents AcceptButton As CapaUtil.BotonTextoImagen
    Friend WithEvents ExitButton As CapaUtil.BotonTextoImagen
End Class
