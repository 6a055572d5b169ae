<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardRecordingForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SecondCodeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchSecondCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.SecondCodeValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SecondCodeCaption = New System.Windows.Forms.Label()
        Me.ClearDateButton = New CapaUtil.TellaNoBotonClick()
        Me.ExpiryDateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.SearchDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Terminal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SearchPassWordButton = New CapaUtil.TellaNoBotonClick()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.InitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ResetButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RecordButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PassWord = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Codigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.CodeLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SecondCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(841, 352)
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Calculator)
        Me.Panel1.Location = New System.Drawing.Point(3, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(833, 337)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SecondCodeEditor)
        Me.GroupBox1.Controls.Add(Me.SearchSecondCodeButton)
        Me.GroupBox1.Controls.Add(Me.SecondCodeValueLabel)
        Me.GroupBox1.Controls.Add(Me.SecondCodeCaption)
        Me.GroupBox1.Controls.Add(Me.ClearDateButton)
        Me.GroupBox1.Controls.Add(Me.ExpiryDateLabel)
        Me.GroupBox1.Controls.Add(Me.DateLabel)
        Me.GroupBox1.Controls.Add(Me.SearchDateButton)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.TerminalLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.SearchPassWordButton)
        Me.GroupBox1.Controls.Add(Me.HelpButton)
        Me.GroupBox1.Controls.Add(Me.InitButton)
        Me.GroupBox1.Controls.Add(Me.ExitButton)
        Me.GroupBox1.Controls.Add(Me.ResetButton)
        Me.GroupBox1.Controls.Add(Me.RecordButton)
        Me.GroupBox1.Controls.Add(Me.PassWord)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.SearchCodeButton)
        Me.GroupBox1.Controls.Add(Me.CodeLabel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(575, 296)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'SecondCodeEditor
        '
        Me.SecondCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCodeEditor.Location = New System.Drawing.Point(132, 121)
        Me.SecondCodeEditor.MaxLength = 6
        Me.SecondCodeEditor.Name = "Codigo2"
        Me.SecondCodeEditor.Size = New System.Drawing.Size(62, 22)
        Me.SecondCodeEditor.TabIndex = 120
        '
        'SearchSecondCodeButton
        '
        Me.SearchSecondCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSecondCodeButton.CausesValidation = False
        Me.SearchSecondCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSecondCodeButton.Location = New System.Drawing.Point(200, 121)
        Me.SearchSecondCodeButton.Name = "BuscarCodigo2"
        Me.SearchSecondCodeButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchSecondCodeButton.TabIndex = 123
        Me.SearchSecondCodeButton.TabStop = False
        Me.SearchSecondCodeButton.Text = ". . ."
        Me.SearchSecondCodeButton.UseVisualStyleBackColor = False
        '
        'SecondCodeValueLabel
        '
        Me.SecondCodeValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondCodeValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SecondCodeValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCodeValueLabel.Location = New System.Drawing.Point(250, 121)
        Me.SecondCodeValueLabel.Name = "LabelCodigo2"
        Me.SecondCodeValueLabel.Size = New System.Drawing.Size(307, 23)
        Me.SecondCodeValueLabel.TabIndex = 122
        Me.SecondCodeValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SecondCodeValueLabel.Value = Nothing
        Me.SecondCodeValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SecondCodeCaption
        '
        Me.SecondCodeCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondCodeCaption.Location = New System.Drawing.Point(19, 120)
        Me.SecondCodeCaption.Name = "LblCod2"
        Me.SecondCodeCaption.Size = New System.Drawing.Size(107, 23)
        Me.SecondCodeCaption.TabIndex = 121
        Me.SecondCodeCaption.Text = "Código Empleado"
        Me.SecondCodeCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClearDateButton
        '
        Me.ClearDateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearDateButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearDateButton.CausesValidation = False
        Me.ClearDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearDateButton.Image = My.Resources.Image52
        Me.ClearDateButton.Location = New System.Drawing.Point(512, 164)
        Me.ClearDateButton.Name = "BorrarFecha"
        Me.ClearDateButton.Size = New System.Drawing.Size(45, 23)
        Me.ClearDateButton.TabIndex = 119
        Me.ClearDateButton.TabStop = False
        Me.ClearDateButton.Tag = "1"
        Me.ClearDateButton.UseVisualStyleBackColor = False
        '
        'ExpiryDateLabel
        '
        Me.ExpiryDateLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExpiryDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExpiryDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpiryDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryDateLabel.Location = New System.Drawing.Point(371, 164)
        Me.ExpiryDateLabel.Name = "FechaCaducidad"
        Me.ExpiryDateLabel.Size = New System.Drawing.Size(84, 23)
        Me.ExpiryDateLabel.TabIndex = 117
        Me.ExpiryDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExpiryDateLabel.Value = Nothing
        Me.ExpiryDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateLabel
        '
        Me.DateLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(259, 164)
        Me.DateLabel.Name = "LblFecha"
        Me.DateLabel.Size = New System.Drawing.Size(110, 23)
        Me.DateLabel.TabIndex = 116
        Me.DateLabel.Text = "Fecha Caducidad"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchDateButton
        '
        Me.SearchDateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchDateButton.CausesValidation = False
        Me.SearchDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDateButton.Location = New System.Drawing.Point(461, 164)
        Me.SearchDateButton.Name = "BuscarFecha"
        Me.SearchDateButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchDateButton.TabIndex = 118
        Me.SearchDateButton.TabStop = False
        Me.SearchDateButton.Tag = "1"
        Me.SearchDateButton.Text = ". . ."
        Me.SearchDateButton.UseVisualStyleBackColor = False
        '
        'Terminal
        '
        Me.Terminal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Terminal.Location = New System.Drawing.Point(132, 35)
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
        Me.BuscarTerminal.Location = New System.Drawing.Point(200, 35)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(45, 23)
        Me.BuscarTerminal.TabIndex = 115
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = ". . ."
        Me.BuscarTerminal.UseVisualStyleBackColor = False
        '
        'TerminalLabel
        '
        Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(250, 35)
        Me.TerminalLabel.Name = "LabelTerminal"
        Me.TerminalLabel.Size = New System.Drawing.Size(307, 23)
        Me.TerminalLabel.TabIndex = 114
        Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalLabel.Value = Nothing
        Me.TerminalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 23)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Código Terminal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchPassWordButton
        '
        Me.SearchPassWordButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SearchPassWordButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchPassWordButton.CausesValidation = False
        Me.SearchPassWordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPassWordButton.Location = New System.Drawing.Point(200, 164)
        Me.SearchPassWordButton.Name = "BuscarPassWord"
        Me.SearchPassWordButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchPassWordButton.TabIndex = 112
        Me.SearchPassWordButton.TabStop = False
        Me.SearchPassWordButton.Text = ". . ."
        Me.SearchPassWordButton.UseVisualStyleBackColor = False
        '
        'HelpButton
        '
        Me.HelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HelpButton.Appearance = Appearance1
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(345, 227)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance1
        Me.HelpButton.Size = New System.Drawing.Size(105, 42)
        Me.HelpButton.TabIndex = 111
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'InitButton
        '
        Me.InitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InitButton.Appearance = Appearance2
        Me.InitButton.BackColor = System.Drawing.Color.Transparent
        Me.InitButton.ConHover = True
        Me.InitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.InitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InitButton.Image = Nothing
        Me.InitButton.Location = New System.Drawing.Point(12, 227)
        Me.InitButton.Name = "Inicializar"
        Me.InitButton.PressedAppearance = Appearance2
        Me.InitButton.Size = New System.Drawing.Size(105, 42)
        Me.InitButton.TabIndex = 110
        Me.InitButton.Text = "Inicializar Tarjeta"
        Me.InitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(456, 227)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(105, 42)
        Me.ExitButton.TabIndex = 109
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ResetButton
        '
        Me.ResetButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ResetButton.Appearance = Appearance4
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.ConHover = True
        Me.ResetButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetButton.Image = Nothing
        Me.ResetButton.Location = New System.Drawing.Point(123, 227)
        Me.ResetButton.Name = "Reset"
        Me.ResetButton.PressedAppearance = Appearance4
        Me.ResetButton.Size = New System.Drawing.Size(105, 42)
        Me.ResetButton.TabIndex = 108
        Me.ResetButton.Text = "Reset Grabadora"
        Me.ResetButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RecordButton
        '
        Me.RecordButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RecordButton.Appearance = Appearance5
        Me.RecordButton.BackColor = System.Drawing.Color.Transparent
        Me.RecordButton.ConHover = True
        Me.RecordButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RecordButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Naranja
        Me.RecordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.RecordButton.Image = Nothing
        Me.RecordButton.Location = New System.Drawing.Point(234, 227)
        Me.RecordButton.Name = "Grabar"
        Me.RecordButton.PressedAppearance = Appearance5
        Me.RecordButton.Size = New System.Drawing.Size(105, 42)
        Me.RecordButton.TabIndex = 107
        Me.RecordButton.Text = "Grabar"
        Me.RecordButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RecordButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PassWord
        '
        Me.PassWord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PassWord.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PassWord.Location = New System.Drawing.Point(132, 164)
        Me.PassWord.MaxLength = 4
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(62, 22)
        Me.PassWord.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "PassWord"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Codigo
        '
        Me.Codigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo.Location = New System.Drawing.Point(132, 78)
        Me.Codigo.MaxLength = 6
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(62, 22)
        Me.Codigo.TabIndex = 2
        '
        'SearchCodeButton
        '
        Me.SearchCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchCodeButton.CausesValidation = False
        Me.SearchCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchCodeButton.Location = New System.Drawing.Point(200, 78)
        Me.SearchCodeButton.Name = "BuscarCodigo"
        Me.SearchCodeButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchCodeButton.TabIndex = 103
        Me.SearchCodeButton.TabStop = False
        Me.SearchCodeButton.Text = ". . ."
        Me.SearchCodeButton.UseVisualStyleBackColor = False
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(250, 78)
        Me.CodeLabel.Name = "LabelCodigo"
        Me.CodeLabel.Size = New System.Drawing.Size(307, 23)
        Me.CodeLabel.TabIndex = 102
        Me.CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CodeLabel.Value = Nothing
        Me.CodeLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 23)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "Código Cliente"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Calculator
        '
        Me.Calculator.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(606, 26)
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
        Me.Calculator.Size = New System.Drawing.Size(208, 246)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'CardRecordingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(841, 352)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormGrabacionDeTarjetas"
        Me.ShowInTaskbar = False
        Me.Text = "Grabacion"
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SecondCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents Codigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CodeLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PassWord As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RecordButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ResetButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchPassWordButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Terminal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExpiryDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents SearchDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SearchSecondCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondCodeValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SecondCodeCaption As System.Windows.Forms.Label
End Class
