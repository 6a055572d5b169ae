<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BalanceScreenForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PlusContainer = New CapaUtil.zContenedorPLUsBalanza()
        Me.LargeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SmallButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TopMarginButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CenterButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.NoIdButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ViewerButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HideButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OptionsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PlusContainer
        '
        Me.PlusContainer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PlusContainer.BackColorInterior = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlusContainer.BorderColor = System.Drawing.Color.Black
        Me.PlusContainer.BorderRadius = 0
        Me.PlusContainer.BorderSize = 1
        Me.PlusContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PlusContainer.ColorBordePLUs = System.Drawing.Color.Black
        Me.PlusContainer.ColorDegradadoPLUs = False
        Me.PlusContainer.ColorSubtituloPLUs = System.Drawing.Color.Black
        Me.PlusContainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.PlusContainer.ImagenPluHeight = 75
        Me.PlusContainer.ImagenPluWidth = 75
        Me.PlusContainer.Location = New System.Drawing.Point(5, 6)
        Me.PlusContainer.MargenHor = 5
        Me.PlusContainer.MargenVer = 5
        Me.PlusContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.PlusContainer.Multipagina = True
        Me.PlusContainer.Name = "PLUs"
        Me.PlusContainer.Pagina = 0
        Me.PlusContainer.PlusConSubtitulo = False
        Me.PlusContainer.SeparacionMinimaHor = 3
        Me.PlusContainer.SeparacionMinimaVer = 3
        Me.PlusContainer.Size = New System.Drawing.Size(1014, 756)
        Me.PlusContainer.TabIndex = 0
        Me.PlusContainer.TabStop = False
        Me.PlusContainer.TamanyoBordePLUs = 1
        Me.PlusContainer.TeclaSalir = False
        Me.PlusContainer.Text = "ZContenedorPLUs1"
        Me.PlusContainer.TipoVisualizacion = CapaUtil.zPLUBalanza.enumTipoVisualizacion.BalanzaNumCentro
        Me.PlusContainer.zModoSeleccion = CapaUtil.zContenedorPLUsBalanza.enumSeleccion.Nada
        '
        'LargeButton
        '
        Me.LargeButton.Appearance = Appearance1
        Me.LargeButton.BackColor = System.Drawing.Color.Transparent
        Me.LargeButton.ConHover = True
        Me.LargeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LargeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.LargeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LargeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LargeButton.Image = Nothing
        Me.LargeButton.Location = New System.Drawing.Point(20, 72)
        Me.LargeButton.Name = "Grande"
        Me.LargeButton.PressedAppearance = Appearance1
        Me.LargeButton.Size = New System.Drawing.Size(124, 39)
        Me.LargeButton.TabIndex = 121
        Me.LargeButton.Text = "+ GRANDE"
        Me.LargeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LargeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SmallButton
        '
        Me.SmallButton.Appearance = Appearance2
        Me.SmallButton.BackColor = System.Drawing.Color.Transparent
        Me.SmallButton.ConHover = True
        Me.SmallButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SmallButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.SmallButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmallButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SmallButton.Image = Nothing
        Me.SmallButton.Location = New System.Drawing.Point(19, 15)
        Me.SmallButton.Name = "Pequenyo"
        Me.SmallButton.PressedAppearance = Appearance2
        Me.SmallButton.Size = New System.Drawing.Size(125, 40)
        Me.SmallButton.TabIndex = 120
        Me.SmallButton.Text = "+ PEQUEÑO"
        Me.SmallButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SmallButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(20, 454)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(125, 38)
        Me.ExitButton.TabIndex = 118
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Controls.Add(Me.AcceptButton)
        Me.Panel1.Controls.Add(Me.ViewerButton)
        Me.Panel1.Controls.Add(Me.HideButton)
        Me.Panel1.Controls.Add(Me.SmallButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.LargeButton)
        Me.Panel1.Location = New System.Drawing.Point(845, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(167, 618)
        Me.Panel1.TabIndex = 122
        Me.Panel1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(10, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 16)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Número Identificador"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TopMarginButton)
        Me.Panel2.Controls.Add(Me.CenterButton)
        Me.Panel2.Controls.Add(Me.NoIdButton)
        Me.Panel2.Location = New System.Drawing.Point(11, 200)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(141, 181)
        Me.Panel2.TabIndex = 127
        '
        'TopMarginButton
        '
        Me.TopMarginButton.Appearance = Appearance4
        Me.TopMarginButton.BackColor = System.Drawing.Color.White
        Me.TopMarginButton.ConHover = True
        Me.TopMarginButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TopMarginButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.TopMarginButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopMarginButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TopMarginButton.Image = Nothing
        Me.TopMarginButton.Location = New System.Drawing.Point(7, 125)
        Me.TopMarginButton.Name = "SuperiorIdentificador"
        Me.TopMarginButton.PressedAppearance = Appearance4
        Me.TopMarginButton.Size = New System.Drawing.Size(124, 39)
        Me.TopMarginButton.TabIndex = 126
        Me.TopMarginButton.Text = "MARGEN SUPERIOR"
        Me.TopMarginButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TopMarginButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CenterButton
        '
        Me.CenterButton.Appearance = Appearance5
        Me.CenterButton.BackColor = System.Drawing.Color.White
        Me.CenterButton.ConHover = True
        Me.CenterButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CenterButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.CenterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CenterButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CenterButton.Image = Nothing
        Me.CenterButton.Location = New System.Drawing.Point(7, 71)
        Me.CenterButton.Name = "CentroIdentificador"
        Me.CenterButton.PressedAppearance = Appearance5
        Me.CenterButton.Size = New System.Drawing.Size(124, 39)
        Me.CenterButton.TabIndex = 125
        Me.CenterButton.Text = "AL CENTRO"
        Me.CenterButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CenterButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'NoIdButton
        '
        Me.NoIdButton.Appearance = Appearance6
        Me.NoIdButton.BackColor = System.Drawing.Color.White
        Me.NoIdButton.ConHover = True
        Me.NoIdButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NoIdButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.NoIdButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoIdButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.NoIdButton.Image = Nothing
        Me.NoIdButton.Location = New System.Drawing.Point(7, 16)
        Me.NoIdButton.Name = "SinIdentificador"
        Me.NoIdButton.PressedAppearance = Appearance6
        Me.NoIdButton.Size = New System.Drawing.Size(124, 39)
        Me.NoIdButton.TabIndex = 124
        Me.NoIdButton.Text = "SIN NÚMERO"
        Me.NoIdButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoIdButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(20, 564)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(125, 38)
        Me.HelpButton.TabIndex = 126
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'AcceptButton
        '
        Me.AcceptButton.Appearance = Appearance8
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(20, 398)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance8
        Me.AcceptButton.Size = New System.Drawing.Size(124, 39)
        Me.AcceptButton.TabIndex = 125
        Me.AcceptButton.Text = "ACEPTAR Y SALIR"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ViewerButton
        '
        Me.ViewerButton.Appearance = Appearance9
        Me.ViewerButton.BackColor = System.Drawing.Color.Transparent
        Me.ViewerButton.ConHover = True
        Me.ViewerButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ViewerButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ViewerButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewerButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ViewerButton.Image = Nothing
        Me.ViewerButton.Location = New System.Drawing.Point(20, 128)
        Me.ViewerButton.Name = "Visor"
        Me.ViewerButton.PressedAppearance = Appearance9
        Me.ViewerButton.Size = New System.Drawing.Size(124, 39)
        Me.ViewerButton.TabIndex = 123
        Me.ViewerButton.Text = "CON VISOR"
        Me.ViewerButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ViewerButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HideButton
        '
        Me.HideButton.Appearance = Appearance10
        Me.HideButton.BackColor = System.Drawing.Color.Transparent
        Me.HideButton.ConHover = True
        Me.HideButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HideButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HideButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HideButton.Image = Nothing
        Me.HideButton.Location = New System.Drawing.Point(20, 509)
        Me.HideButton.Name = "Ocultar"
        Me.HideButton.PressedAppearance = Appearance10
        Me.HideButton.Size = New System.Drawing.Size(125, 38)
        Me.HideButton.TabIndex = 122
        Me.HideButton.Text = "OCULTAR"
        Me.HideButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HideButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'OptionsButton
        '
        Me.OptionsButton.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.OptionsButton.Appearance = Appearance11
        Me.OptionsButton.BackColor = System.Drawing.Color.Transparent
        Me.OptionsButton.ConHover = True
        Me.OptionsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OptionsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.OptionsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OptionsButton.Image = Nothing
        Me.OptionsButton.Location = New System.Drawing.Point(973, 12)
        Me.OptionsButton.Name = "Opciones"
        Me.OptionsButton.PressedAppearance = Appearance11
        Me.OptionsButton.Size = New System.Drawing.Size(39, 27)
        Me.OptionsButton.TabIndex = 123
        Me.OptionsButton.Text = "OPC"
        Me.OptionsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OptionsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BalanceScreenForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.OptionsButton)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PlusContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FormVisualizarPantallabalanzaAutoventa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormVisualizarPantallabalanzaAutoventa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PlusContainer As CapaUtil.zContenedorPLUsBalanza
    Friend WithEvents LargeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SmallButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HideButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OptionsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ViewerButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NoIdButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TopMarginButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CenterButton As CapaUtil.TellaNoBotonSinFoco
End Class
