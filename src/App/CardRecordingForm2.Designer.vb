<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardRecordingForm2
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Terminal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InitializeCardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResetRecorderButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TableEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SalonEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SalonSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.SalonLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(841, 305)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Calculator)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 295)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TableSearchButton)
        Me.GroupBox1.Controls.Add(Me.HelpButton)
        Me.GroupBox1.Controls.Add(Me.InitializeCardButton)
        Me.GroupBox1.Controls.Add(Me.ExitButton)
        Me.GroupBox1.Controls.Add(Me.ResetRecorderButton)
        Me.GroupBox1.Controls.Add(Me.SaveButton)
        Me.GroupBox1.Controls.Add(Me.TableEditor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SalonEditor)
        Me.GroupBox1.Controls.Add(Me.SalonSearchButton)
        Me.GroupBox1.Controls.Add(Me.SalonLabel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(575, 261)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Terminal
        '
        Me.Terminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal.Location = New System.Drawing.Point(133, 35)
        Me.Terminal.MaxLength = 6
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(62, 22)
        Me.Terminal.TabIndex = 1
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.BackColor = System.Drawing.Color.Transparent
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(201, 35)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(45, 22)
        Me.BuscarTerminal.TabIndex = 115
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = ". . ."
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(251, 35)
        Me.TerminalLabel.Name = "LabelTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(302, 22)
        Me.TerminalLabel.TabIndex = 114
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalLabel.Value = Nothing
        Me.TerminalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 22)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Código Terminal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableSearchButton
        '
        Me.TableSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.TableSearchButton.CausesValidation = False
        Me.TableSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableSearchButton.Location = New System.Drawing.Point(201, 123)
        Me.TableSearchButton.Name = "BuscarMesa"
        Me.TableSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.TableSearchButton.TabIndex = 112
        Me.TableSearchButton.TabStop = False
        Me.TableSearchButton.Text = ". . ."
        Me.TableSearchButton.UseVisualStyleBackColor = True
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(127, 201)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(105, 42)
        Me.HelpButton.TabIndex = 111
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'InitializeCardButton
        '
        Me.InitializeCardButton.Appearance = Appearance2
        Me.InitializeCardButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeCardButton.ConHover = True
        Me.InitializeCardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeCardButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.InitializeCardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeCardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.InitializeCardButton.Image = Nothing
        Me.InitializeCardButton.Location = New System.Drawing.Point(235, 201)
        Me.InitializeCardButton.Name = "Inicializar"
        Me.InitializeCardButton.PressedAppearance = Appearance2
        Me.InitializeCardButton.Size = New System.Drawing.Size(105, 42)
        Me.InitializeCardButton.TabIndex = 110
        Me.InitializeCardButton.Text = "Inicializar Tarjeta"
        Me.InitializeCardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitializeCardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(19, 201)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(105, 42)
        Me.ExitButton.TabIndex = 109
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ResetRecorderButton
        '
        Me.ResetRecorderButton.Appearance = Appearance4
        Me.ResetRecorderButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetRecorderButton.ConHover = True
        Me.ResetRecorderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetRecorderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.ResetRecorderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetRecorderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.ResetRecorderButton.Image = Nothing
        Me.ResetRecorderButton.Location = New System.Drawing.Point(343, 201)
        Me.ResetRecorderButton.Name = "Reset"
        Me.ResetRecorderButton.PressedAppearance = Appearance4
        Me.ResetRecorderButton.Size = New System.Drawing.Size(105, 42)
        Me.ResetRecorderButton.TabIndex = 108
        Me.ResetRecorderButton.Text = "Reset Grabadora"
        Me.ResetRecorderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetRecorderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance5
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Personalizado
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.NINGUNO
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(451, 201)
        Me.SaveButton.Name = "Grabar"
        Me.SaveButton.PressedAppearance = Appearance5
        Me.SaveButton.Size = New System.Drawing.Size(105, 42)
        Me.SaveButton.TabIndex = 107
        Me.SaveButton.Text = "Grabar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'TableEditor
        '
        Me.TableEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableEditor.Location = New System.Drawing.Point(133, 123)
        Me.TableEditor.MaxLength = 4
        Me.TableEditor.Name = "Mesa"
        Me.TableEditor.Size = New System.Drawing.Size(62, 22)
        Me.TableEditor.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Número de Mesa"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalonEditor
        '
        Me.SalonEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonEditor.Location = New System.Drawing.Point(133, 81)
        Me.SalonEditor.MaxLength = 6
        Me.SalonEditor.Name = "Salon"
        Me.SalonEditor.Size = New System.Drawing.Size(62, 22)
        Me.SalonEditor.TabIndex = 2
        '
        'SalonSearchButton
        '
        Me.SalonSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SalonSearchButton.CausesValidation = False
        Me.SalonSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonSearchButton.Location = New System.Drawing.Point(201, 81)
        Me.SalonSearchButton.Name = "BuscarSalon"
        Me.SalonSearchButton.Size = New System.Drawing.Size(45, 22)
        Me.SalonSearchButton.TabIndex = 103
        Me.SalonSearchButton.TabStop = False
        Me.SalonSearchButton.Text = ". . ."
        Me.SalonSearchButton.UseVisualStyleBackColor = True
        '
        'SalonLabel
        '
        Me.SalonLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SalonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonLabel.Location = New System.Drawing.Point(251, 81)
        Me.SalonLabel.Name = "LabelSalon"
        Me.SalonLabel.Size = New System.Drawing.Size(302, 22)
        Me.SalonLabel.TabIndex = 102
        Me.SalonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SalonLabel.Value = Nothing
        Me.SalonLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 22)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "Código Salón"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = True
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(606, 19)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(208, 254)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CardRecordingForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(841, 305)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormGrabacionDeTarjetasDos"
        Me.ShowInTaskbar = False
        Me.Text = "Grabacion"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalonEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents SalonEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SalonSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SalonLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TableEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitializeCardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResetRecorderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TableSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Terminal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
