<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitEntryForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents DecreaseButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents TopButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents IncreaseButton As CapaUtil.BotonImagenYSubtitulo
    Friend WithEvents CalculatorPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.UnitsLabel = New System.Windows.Forms.Label()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.TopButton = New CapaUtil.BotonImagenYSubtitulo()
        Me.CalculatorPanel = New System.Windows.Forms.Panel()
        Me.DecreaseButton = New CapaUtil.BotonImagenYSubtitulo()
        Me.IncreaseButton = New CapaUtil.BotonImagenYSubtitulo()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MainPanel.SuspendLayout()
        Me.CalculatorPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Calculator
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
        Me.Calculator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = "123"
        Me.Calculator.Location = New System.Drawing.Point(0, 76)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 0
        Me.Calculator.PantallaVisible = False
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = CType(8, Short)
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(560, 333)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'UnitsLabel
        '
        Me.UnitsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLabel.Location = New System.Drawing.Point(219, 5)
        Me.UnitsLabel.Name = "LabelUnidades"
        Me.UnitsLabel.Size = New System.Drawing.Size(122, 67)
        Me.UnitsLabel.TabIndex = 1
        Me.UnitsLabel.Text = "555"
        Me.UnitsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.TopButton)
        Me.MainPanel.Controls.Add(Me.CalculatorPanel)
        Me.MainPanel.Controls.Add(Me.SubtitleLabel)
        Me.MainPanel.Controls.Add(Me.TitleLabel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPanel.Location = New System.Drawing.Point(10, 10)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(560, 608)
        Me.MainPanel.TabIndex = 2
        '
        'TopButton
        '
        Me.TopButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TopButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopButton.Imagen = My.Resources.Resources.Image36
        Me.TopButton.ImagenEscala = 0.666!
        Me.TopButton.Location = New System.Drawing.Point(0, 504)
        Me.TopButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.TopButton.Name = "BotonImagenYSubtitulo1"
        Me.TopButton.Size = New System.Drawing.Size(560, 99)
        Me.TopButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TopButton.TabIndex = 2
        '
        'CalculatorPanel
        '
        Me.CalculatorPanel.Controls.Add(Me.UnitsLabel)
        Me.CalculatorPanel.Controls.Add(Me.DecreaseButton)
        Me.CalculatorPanel.Controls.Add(Me.IncreaseButton)
        Me.CalculatorPanel.Controls.Add(Me.Calculator)
        Me.CalculatorPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CalculatorPanel.Location = New System.Drawing.Point(0, 95)
        Me.CalculatorPanel.Name = "PanelCalculadoraYuds"
        Me.CalculatorPanel.Size = New System.Drawing.Size(560, 409)
        Me.CalculatorPanel.TabIndex = 7
        '
        'DecreaseButton
        '
        Me.DecreaseButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DecreaseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DecreaseButton.Imagen = My.Resources.Resources.Image30
        Me.DecreaseButton.ImagenEscala = 1.0!
        Me.DecreaseButton.Location = New System.Drawing.Point(81, 5)
        Me.DecreaseButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.DecreaseButton.Name = "DisminuirBotonImagenYSubtitulo"
        Me.DecreaseButton.Size = New System.Drawing.Size(122, 67)
        Me.DecreaseButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DecreaseButton.TabIndex = 3
        '
        'IncreaseButton
        '
        Me.IncreaseButton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IncreaseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncreaseButton.Imagen = My.Resources.Resources.Image29
        Me.IncreaseButton.ImagenEscala = 1.0!
        Me.IncreaseButton.Location = New System.Drawing.Point(357, 5)
        Me.IncreaseButton.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.IncreaseButton.Name = "AumentarBotonImagenYSubtitulo"
        Me.IncreaseButton.Size = New System.Drawing.Size(122, 67)
        Me.IncreaseButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.IncreaseButton.TabIndex = 5
        '
        'SubtitleLabel
        '
        Me.SubtitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.SubtitleLabel.Location = New System.Drawing.Point(0, 58)
        Me.SubtitleLabel.Name = "LabelSubtitulo"
        Me.SubtitleLabel.Size = New System.Drawing.Size(560, 37)
        Me.SubtitleLabel.TabIndex = 8
        Me.SubtitleLabel.Text = "Label1"
        Me.SubtitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitleLabel
        '
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = "LabelTitulo"
        Me.TitleLabel.Size = New System.Drawing.Size(560, 58)
        Me.TitleLabel.TabIndex = 9
        Me.TitleLabel.Text = "Inserte Unidades"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(580, 628)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormEntradaUnidades"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unidades"
        Me.MainPanel.ResumeLayout(False)
        Me.CalculatorPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
