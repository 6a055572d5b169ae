<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SalesExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExportButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CheckButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDate As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndDateCaption As System.Windows.Forms.Label
    Friend WithEvents FechaInicial As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaption As System.Windows.Forms.Label
    Friend WithEvents StartTerminalValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ExportPathValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents EndTerminalValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProfileCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ProfileCodeValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ExportTypeValue As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.StatusLabel = New Infragistics.Win.Misc.UltraLabel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExportButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CheckButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EndDateCaption = New System.Windows.Forms.Label()
        Me.StartDateCaption = New System.Windows.Forms.Label()
        Me.ExportTypeValue = New CapaUtil.TellaNoLabelAsociado()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EndTerminalValue = New CapaUtil.TellaNoLabelAsociado()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ExportPathValue = New CapaUtil.TellaNoLabelAsociado()
        Me.StartTerminalValue = New CapaUtil.TellaNoLabelAsociado()
        Me.ProfileCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.ProfileCodeValue = New CapaUtil.TellaNoLabelAsociado()
        Me.FechaInicial = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDate = New CapaUtil.TellaNoLabelFormat()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.ExportButton)
        Me.PanelPie.Controls.Add(Me.CheckButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 239)
        Me.PanelPie.Size = New System.Drawing.Size(602, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.StatusLabel)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(602, 308)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.StatusLabel, 0)
        '
        'StatusLabel
        '
        Appearance1.BackColor = System.Drawing.Color.Black
        Appearance1.BackColor2 = System.Drawing.Color.Black
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance1.BorderColor = System.Drawing.Color.Transparent
        Appearance1.BorderColor3DBase = System.Drawing.Color.Red
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.StatusLabel.Appearance = Appearance1
        Me.StatusLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StatusLabel.Location = New System.Drawing.Point(9, 197)
        Me.StatusLabel.Name = "lbl_envio"
        Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusLabel.Size = New System.Drawing.Size(585, 36)
        Me.StatusLabel.TabIndex = 65
        Me.StatusLabel.Text = "INICIANDO EXPORTACIÓN . . ."
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(24, 15)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(130, 36)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'ExportButton
        '
        Me.ExportButton.Appearance = Appearance25
        Me.ExportButton.BackColor = System.Drawing.Color.Transparent
        Me.ExportButton.ConHover = True
        Me.ExportButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExportButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.ExportButton.Image = Nothing
        Me.ExportButton.Location = New System.Drawing.Point(452, 15)
        Me.ExportButton.Name = "btn_exportar"
        Me.ExportButton.PressedAppearance = Appearance25
        Me.ExportButton.Size = New System.Drawing.Size(130, 36)
        Me.ExportButton.TabIndex = 6
        Me.ExportButton.Text = "EXPORTAR"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExportButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'CheckButton
        '
        Me.CheckButton.Appearance = Appearance26
        Me.CheckButton.BackColor = System.Drawing.Color.Transparent
        Me.CheckButton.ConHover = True
        Me.CheckButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CheckButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CheckButton.Image = Nothing
        Me.CheckButton.Location = New System.Drawing.Point(306, 15)
        Me.CheckButton.Name = "btn_comprobar"
        Me.CheckButton.PressedAppearance = Appearance26
        Me.CheckButton.Size = New System.Drawing.Size(130, 36)
        Me.CheckButton.TabIndex = 5
        Me.CheckButton.Text = "COMPROBAR"
        Me.CheckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance27
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(165, 15)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance27
        Me.HelpButton.Size = New System.Drawing.Size(130, 36)
        Me.HelpButton.TabIndex = 4
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 23)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Terminal Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 23)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Ruta de Exportación"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateCaption
        '
        Me.EndDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateCaption.Location = New System.Drawing.Point(280, 50)
        Me.EndDateCaption.Name = "lbl_fechafin"
        Me.EndDateCaption.Size = New System.Drawing.Size(103, 23)
        Me.EndDateCaption.TabIndex = 84
        Me.EndDateCaption.Text = "Fecha Final"
        Me.EndDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateCaption
        '
        Me.StartDateCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaption.Location = New System.Drawing.Point(9, 50)
        Me.StartDateCaption.Name = "lblFechaini"
        Me.StartDateCaption.Size = New System.Drawing.Size(103, 23)
        Me.StartDateCaption.TabIndex = 80
        Me.StartDateCaption.Text = "Fecha Inicial"
        Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExportTypeValue
        '
        Me.ExportTypeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExportTypeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExportTypeValue.Cfg01_ControlEnlace = Nothing
        Me.ExportTypeValue.cfg02_TablaLectura = Nothing
        Me.ExportTypeValue.cfg03_ColumnaLectura = Nothing
        Me.ExportTypeValue.cfg04_ColumnaMostrar = Nothing
        Me.ExportTypeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportTypeValue.Location = New System.Drawing.Point(479, 11)
        Me.ExportTypeValue.Name = "txt_export"
        Me.ExportTypeValue.Size = New System.Drawing.Size(95, 23)
        Me.ExportTypeValue.TabIndex = 97
        Me.ExportTypeValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportTypeValue.UseMnemonic = False
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(367, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 23)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Tipo Exportación"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndTerminalValue
        '
        Me.EndTerminalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndTerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndTerminalValue.Cfg01_ControlEnlace = Nothing
        Me.EndTerminalValue.cfg02_TablaLectura = Nothing
        Me.EndTerminalValue.cfg03_ColumnaLectura = Nothing
        Me.EndTerminalValue.cfg04_ColumnaMostrar = Nothing
        Me.EndTerminalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalValue.Location = New System.Drawing.Point(298, 11)
        Me.EndTerminalValue.Name = "utxt_termfin"
        Me.EndTerminalValue.Size = New System.Drawing.Size(64, 23)
        Me.EndTerminalValue.TabIndex = 95
        Me.EndTerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EndTerminalValue.UseMnemonic = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(186, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 23)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Terminal Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExportPathValue
        '
        Me.ExportPathValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExportPathValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExportPathValue.Cfg01_ControlEnlace = Nothing
        Me.ExportPathValue.cfg02_TablaLectura = Nothing
        Me.ExportPathValue.cfg03_ColumnaLectura = Nothing
        Me.ExportPathValue.cfg04_ColumnaMostrar = Nothing
        Me.ExportPathValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportPathValue.Location = New System.Drawing.Point(161, 55)
        Me.ExportPathValue.Name = "utxt_destino"
        Me.ExportPathValue.Size = New System.Drawing.Size(413, 23)
        Me.ExportPathValue.TabIndex = 93
        Me.ExportPathValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportPathValue.UseMnemonic = False
        '
        'StartTerminalValue
        '
        Me.StartTerminalValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartTerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTerminalValue.Cfg01_ControlEnlace = Nothing
        Me.StartTerminalValue.cfg02_TablaLectura = Nothing
        Me.StartTerminalValue.cfg03_ColumnaLectura = Nothing
        Me.StartTerminalValue.cfg04_ColumnaMostrar = Nothing
        Me.StartTerminalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalValue.Location = New System.Drawing.Point(121, 11)
        Me.StartTerminalValue.Name = "utxt_termini"
        Me.StartTerminalValue.Size = New System.Drawing.Size(60, 23)
        Me.StartTerminalValue.TabIndex = 92
        Me.StartTerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartTerminalValue.UseMnemonic = False
        '
        'ProfileCodeButton
        '
        Me.ProfileCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.ProfileCodeButton.CausesValidation = False
        Me.ProfileCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeButton.Location = New System.Drawing.Point(208, 10)
        Me.ProfileCodeButton.Name = "btn_codigo_perfil"
        Me.ProfileCodeButton.Size = New System.Drawing.Size(46, 23)
        Me.ProfileCodeButton.TabIndex = 98
        Me.ProfileCodeButton.TabStop = False
        Me.ProfileCodeButton.Tag = "1"
        Me.ProfileCodeButton.Text = ". . ."
        Me.ProfileCodeButton.UseVisualStyleBackColor = True
        '
        'ProfileCodeValue
        '
        Me.ProfileCodeValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProfileCodeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProfileCodeValue.Cfg01_ControlEnlace = Nothing
        Me.ProfileCodeValue.cfg02_TablaLectura = Nothing
        Me.ProfileCodeValue.cfg03_ColumnaLectura = Nothing
        Me.ProfileCodeValue.cfg04_ColumnaMostrar = Nothing
        Me.ProfileCodeValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileCodeValue.Location = New System.Drawing.Point(118, 11)
        Me.ProfileCodeValue.Name = "lbl_cod_perfil"
        Me.ProfileCodeValue.Size = New System.Drawing.Size(84, 23)
        Me.ProfileCodeValue.TabIndex = 97
        Me.ProfileCodeValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProfileCodeValue.UseMnemonic = False
        '
        'FechaInicial
        '
        Me.FechaInicial.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FechaInicial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(118, 50)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(84, 23)
        Me.FechaInicial.TabIndex = 81
        Me.FechaInicial.Text = "99/99/9999"
        Me.FechaInicial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FechaInicial.Value = "99/99/9999"
        Me.FechaInicial.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 23)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Código Perfil"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(484, 50)
        Me.EndDateButton.Name = "BuscarFec2"
        Me.EndDateButton.Size = New System.Drawing.Size(46, 23)
        Me.EndDateButton.TabIndex = 83
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Tag = "2"
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
        '
        'EndDate
        '
        Me.EndDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDate.Location = New System.Drawing.Point(389, 50)
        Me.EndDate.Name = "FechaFinal"
        Me.EndDate.Size = New System.Drawing.Size(84, 23)
        Me.EndDate.TabIndex = 85
        Me.EndDate.Text = "99/99/9999"
        Me.EndDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDate.Value = "99/99/9999"
        Me.EndDate.VerFechaLimite = New Date(CType(0, Long))
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(208, 49)
        Me.StartDateButton.Name = "BuscarFec1"
        Me.StartDateButton.Size = New System.Drawing.Size(46, 23)
        Me.StartDateButton.TabIndex = 82
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Tag = "1"
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ProfileCodeButton)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.ProfileCodeValue)
        Me.Panel1.Controls.Add(Me.StartDateButton)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.EndDate)
        Me.Panel1.Controls.Add(Me.EndDateButton)
        Me.Panel1.Controls.Add(Me.StartDateCaption)
        Me.Panel1.Controls.Add(Me.EndDateCaption)
        Me.Panel1.Location = New System.Drawing.Point(9, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(585, 85)
        Me.Panel1.TabIndex = 92
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.ExportTypeValue)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.EndTerminalValue)
        Me.Panel2.Controls.Add(Me.StartTerminalValue)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ExportPathValue)
        Me.Panel2.Location = New System.Drawing.Point(9, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(585, 90)
        Me.Panel2.TabIndex = 93
        '
        'SalesExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 308)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormExportVentas"
        Me.ShowInTaskbar = False
        Me.Text = "EXPORTACIÓN DE DATOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
