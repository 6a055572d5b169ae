<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TerminalUploadForm
	Inherits CapaUtil.FormBaseVisualConPie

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
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.SendButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
		Me.ProcessingLabel = New Infragistics.Win.Misc.UltraLabel()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.StartDateCaption = New System.Windows.Forms.Label()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.DestinationLabel = New CapaUtil.TellaNoLabelAsociado()
		Me.TerminalLabel = New CapaUtil.TellaNoLabelAsociado()
		Me.ParamsGroupBox = New System.Windows.Forms.GroupBox()
		Me.PresenceControlCheck = New CapaUtil.TellaNoEditorCheck()
		Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
		Me.ManagementCheck = New CapaUtil.TellaNoEditorCheck()
		Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick()
		Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat()
		Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.PanelPie.SuspendLayout()
		Me.PanelPpal.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.ParamsGroupBox.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'PanelPie
		'
		Me.PanelPie.Controls.Add(Me.ExitButton)
		Me.PanelPie.Controls.Add(Me.SendButton)
		Me.PanelPie.Controls.Add(Me.HelpButton)
		Me.PanelPie.Location = New System.Drawing.Point(0, 257)
		Me.PanelPie.Size = New System.Drawing.Size(607, 62)
		'
		'PanelPpal
		'
		Me.PanelPpal.Controls.Add(Me.Panel1)
		Me.PanelPpal.Size = New System.Drawing.Size(607, 319)
		Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
		Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
		'
		'ExitButton
		'
		Me.ExitButton.Appearance = Appearance1
		Me.ExitButton.BackColor = System.Drawing.Color.Transparent
		Me.ExitButton.ConHover = True
		Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
		Me.ExitButton.Image = Nothing
		Me.ExitButton.Location = New System.Drawing.Point(18, 15)
		Me.ExitButton.Name = "btn_salir"
		Me.ExitButton.PressedAppearance = Appearance1
		Me.ExitButton.Size = New System.Drawing.Size(110, 36)
		Me.ExitButton.TabIndex = 7
		Me.ExitButton.Text = "SALIR"
		Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
		'
		'SendButton
		'
		Me.SendButton.Appearance = Appearance2
		Me.SendButton.BackColor = System.Drawing.Color.Transparent
		Me.SendButton.ConHover = True
		Me.SendButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.SendButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SendButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aplicar
		Me.SendButton.Image = Nothing
		Me.SendButton.Location = New System.Drawing.Point(473, 15)
		Me.SendButton.Name = "btn_enviar"
		Me.SendButton.PressedAppearance = Appearance2
		Me.SendButton.Size = New System.Drawing.Size(113, 36)
		Me.SendButton.TabIndex = 6
		Me.SendButton.Text = "ENVIAR"
		Me.SendButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.SendButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
		'
		'HelpButton
		'
		Me.HelpButton.Appearance = Appearance3
		Me.HelpButton.BackColor = System.Drawing.Color.Transparent
		Me.HelpButton.ConHover = True
		Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
		Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
		Me.HelpButton.Image = Nothing
		Me.HelpButton.Location = New System.Drawing.Point(251, 15)
		Me.HelpButton.Name = "btn_ayuda"
		Me.HelpButton.PressedAppearance = Appearance3
		Me.HelpButton.Size = New System.Drawing.Size(113, 36)
		Me.HelpButton.TabIndex = 4
		Me.HelpButton.Text = "AYUDA"
		Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
		'
		'ProcessingLabel
		'
		Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
		Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
		Appearance4.BorderColor = System.Drawing.Color.Transparent
		Appearance4.BorderColor3DBase = System.Drawing.Color.Red
		Appearance4.FontData.BoldAsString = "True"
		Appearance4.FontData.Name = "Arial"
		Appearance4.FontData.SizeInPoints = 12.0!
		Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
		Appearance4.TextHAlign = Infragistics.Win.HAlign.Left
		Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
		Me.ProcessingLabel.Appearance = Appearance4
		Me.ProcessingLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.FloatingSolid
		Me.ProcessingLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.ThickSolid
		Me.ProcessingLabel.Location = New System.Drawing.Point(7, 188)
		Me.ProcessingLabel.Name = "lbl_envio"
		Me.ProcessingLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ProcessingLabel.Size = New System.Drawing.Size(585, 46)
		Me.ProcessingLabel.TabIndex = 65
		Me.ProcessingLabel.Text = "PROCESANDO ENVIO . . ."
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(6, 20)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(121, 23)
		Me.Label3.TabIndex = 88
		Me.Label3.Text = "Terminal de Origen"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(6, 60)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(121, 23)
		Me.Label2.TabIndex = 86
		Me.Label2.Text = "Ruta Destino"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label5
		'
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(353, 16)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(79, 23)
		Me.Label5.TabIndex = 84
		Me.Label5.Text = "Fecha Final"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'StartDateCaption
		'
		Me.StartDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartDateCaption.Location = New System.Drawing.Point(6, 17)
		Me.StartDateCaption.Name = "LblFecha"
		Me.StartDateCaption.Size = New System.Drawing.Size(79, 23)
		Me.StartDateCaption.TabIndex = 80
		Me.StartDateCaption.Text = "Fecha Inicial"
		Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.White
		Me.GroupBox1.Controls.Add(Me.DestinationLabel)
		Me.GroupBox1.Controls.Add(Me.TerminalLabel)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Location = New System.Drawing.Point(7, 5)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(585, 95)
		Me.GroupBox1.TabIndex = 90
		Me.GroupBox1.TabStop = False
		'
		'DestinationLabel
		'
		Me.DestinationLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.DestinationLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DestinationLabel.Cfg01_ControlEnlace = Nothing
		Me.DestinationLabel.cfg02_TablaLectura = Nothing
		Me.DestinationLabel.cfg03_ColumnaLectura = Nothing
		Me.DestinationLabel.cfg04_ColumnaMostrar = Nothing
		Me.DestinationLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DestinationLabel.Location = New System.Drawing.Point(133, 60)
		Me.DestinationLabel.Name = "utxt_destino"
		Me.DestinationLabel.Size = New System.Drawing.Size(443, 23)
		Me.DestinationLabel.TabIndex = 93
		Me.DestinationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.DestinationLabel.UseMnemonic = False
		'
		'TerminalLabel
		'
		Me.TerminalLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.TerminalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TerminalLabel.Cfg01_ControlEnlace = Nothing
		Me.TerminalLabel.cfg02_TablaLectura = Nothing
		Me.TerminalLabel.cfg03_ColumnaLectura = Nothing
		Me.TerminalLabel.cfg04_ColumnaMostrar = Nothing
		Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TerminalLabel.Location = New System.Drawing.Point(133, 20)
		Me.TerminalLabel.Name = "utxt_terminal"
		Me.TerminalLabel.Size = New System.Drawing.Size(443, 23)
		Me.TerminalLabel.TabIndex = 92
		Me.TerminalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TerminalLabel.UseMnemonic = False
		'
		'ParamsGroupBox
		'
		Me.ParamsGroupBox.BackColor = System.Drawing.Color.White
		Me.ParamsGroupBox.Controls.Add(Me.PresenceControlCheck)
		Me.ParamsGroupBox.Controls.Add(Me.FechaInicial)
		Me.ParamsGroupBox.Controls.Add(Me.ManagementCheck)
		Me.ParamsGroupBox.Controls.Add(Me.StartDateCaption)
		Me.ParamsGroupBox.Controls.Add(Me.Label5)
		Me.ParamsGroupBox.Controls.Add(Me.EndDateSearchButton)
		Me.ParamsGroupBox.Controls.Add(Me.EndDateLabel)
		Me.ParamsGroupBox.Controls.Add(Me.StartDateSearchButton)
		Me.ParamsGroupBox.Location = New System.Drawing.Point(9, 106)
		Me.ParamsGroupBox.Name = "GroupBoxParams"
		Me.ParamsGroupBox.Size = New System.Drawing.Size(583, 77)
		Me.ParamsGroupBox.TabIndex = 91
		Me.ParamsGroupBox.TabStop = False
		'
		'PresenceControlCheck
		'
		Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
		Appearance5.FontData.BoldAsString = "True"
		Appearance5.FontData.SizeInPoints = 9.0!
		Me.PresenceControlCheck.Appearance = Appearance5
		Me.PresenceControlCheck.BackColor = System.Drawing.Color.Transparent
		Me.PresenceControlCheck.BitAsociado = 0
		Me.PresenceControlCheck.BloquearEdicion = False
		Me.PresenceControlCheck.Location = New System.Drawing.Point(6, 46)
		Me.PresenceControlCheck.Name = "chk_controlP"
		Me.PresenceControlCheck.Size = New System.Drawing.Size(211, 25)
		Me.PresenceControlCheck.TabIndex = 93
		Me.PresenceControlCheck.Text = "Enviar Control de Presencia"
		'
		'FechaInicial
		'
		Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
		Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FechaInicial.Location = New System.Drawing.Point(91, 17)
		Me.FechaInicial.Name = "FechaInicial"
		Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
		Me.FechaInicial.TabIndex = 81
		Me.FechaInicial.Text = "99/99/9999"
		Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FechaInicial.Value = "99/99/9999"
		Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
		'
		'ManagementCheck
		'
		Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
		Appearance6.FontData.BoldAsString = "True"
		Appearance6.FontData.SizeInPoints = 9.0!
		Me.ManagementCheck.Appearance = Appearance6
		Me.ManagementCheck.BackColor = System.Drawing.Color.Transparent
		Me.ManagementCheck.BitAsociado = 0
		Me.ManagementCheck.BloquearEdicion = False
		Me.ManagementCheck.Location = New System.Drawing.Point(223, 46)
		Me.ManagementCheck.Name = "chk_gestion"
		Me.ManagementCheck.Size = New System.Drawing.Size(194, 25)
		Me.ManagementCheck.TabIndex = 92
		Me.ManagementCheck.Text = "Enviar Datos de Gestión"
		'
		'EndDateSearchButton
		'
		Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
		Me.EndDateSearchButton.CausesValidation = False
		Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndDateSearchButton.Location = New System.Drawing.Point(528, 16)
		Me.EndDateSearchButton.Name = "BuscarFec2"
		Me.EndDateSearchButton.Size = New System.Drawing.Size(46, 23)
		Me.EndDateSearchButton.TabIndex = 83
		Me.EndDateSearchButton.TabStop = False
		Me.EndDateSearchButton.Tag = "2"
		Me.EndDateSearchButton.Text = ". . ."
		Me.EndDateSearchButton.UseVisualStyleBackColor = True
		'
		'EndDateLabel
		'
		Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EndDateLabel.Location = New System.Drawing.Point(438, 16)
		Me.EndDateLabel.Name = "FechaFinal"
		Me.EndDateLabel.Size = New System.Drawing.Size(84, 23)
		Me.EndDateLabel.TabIndex = 85
		Me.EndDateLabel.Text = "99/99/9999"
		Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.EndDateLabel.Value = "99/99/9999"
		Me.EndDateLabel.VerFechaLimite = New Date(CType(0, Long))
		'
		'StartDateSearchButton
		'
		Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
		Me.StartDateSearchButton.CausesValidation = False
		Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartDateSearchButton.Location = New System.Drawing.Point(181, 17)
		Me.StartDateSearchButton.Name = "BuscarFec1"
		Me.StartDateSearchButton.Size = New System.Drawing.Size(46, 23)
		Me.StartDateSearchButton.TabIndex = 82
		Me.StartDateSearchButton.TabStop = False
		Me.StartDateSearchButton.Tag = "1"
		Me.StartDateSearchButton.Text = ". . ."
		Me.StartDateSearchButton.UseVisualStyleBackColor = False
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.White
		Me.Panel1.Controls.Add(Me.ProcessingLabel)
		Me.Panel1.Controls.Add(Me.GroupBox1)
		Me.Panel1.Controls.Add(Me.ParamsGroupBox)
		Me.Panel1.Location = New System.Drawing.Point(4, 8)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(599, 242)
		Me.Panel1.TabIndex = 92
		'
		'TerminalUploadForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(607, 319)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.KeyPreview = True
		Me.Name = "FormEnvioLocTAC"
		Me.ShowInTaskbar = False
		Me.Text = "ENVIAR DATOS DE TERMINAL A CENTRAL OFF-LINE"
		Me.PanelPie.ResumeLayout(False)
		Me.PanelPpal.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.ParamsGroupBox.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents ProcessingLabel As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents SendButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
	Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
	Friend WithEvents StartDateCaption As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents ParamsGroupBox As System.Windows.Forms.GroupBox
	Friend WithEvents TerminalLabel As CapaUtil.TellaNoLabelAsociado
	Friend WithEvents DestinationLabel As CapaUtil.TellaNoLabelAsociado
	Friend WithEvents ManagementCheck As CapaUtil.TellaNoEditorCheck
	Friend WithEvents PresenceControlCheck As CapaUtil.TellaNoEditorCheck
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
