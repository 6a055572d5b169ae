<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportParametersForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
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
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.EmployeePanel = New System.Windows.Forms.Panel()
        Me.EmployeeEndSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EmployeeStartSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EmployeeEndValue = New CapaUtil.TellaNoLabelFormat()
        Me.EmployeeStartValue = New CapaUtil.TellaNoLabelFormat()
        Me.EmployeeEndLabel = New System.Windows.Forms.Label()
        Me.EmployeeStartLabel = New System.Windows.Forms.Label()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentsPanel = New System.Windows.Forms.Panel()
        Me.DocumentSixButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentFiveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentFourButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentTwoButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DocumentOneButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RepPanel = New System.Windows.Forms.Panel()
        Me.RepSearchTwoButton = New CapaUtil.TellaNoBotonClick()
        Me.RepSearchOneButton = New CapaUtil.TellaNoBotonClick()
        Me.RepTwoValue = New CapaUtil.TellaNoLabelFormat()
        Me.RepOneValue = New CapaUtil.TellaNoLabelFormat()
        Me.RepTwoLabel = New System.Windows.Forms.Label()
        Me.RepOneLabel = New System.Windows.Forms.Label()
        Me.CancelationPanel = New System.Windows.Forms.Panel()
        Me.CancelationFourButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelationTwoButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelationThreeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelationOneButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.WaiterPanel = New System.Windows.Forms.Panel()
        Me.EmployeeSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EmployeeLabel = New System.Windows.Forms.Label()
        Me.EmployeeValue = New CapaUtil.TellaNoLabelFormat()
        Me.ShiftSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.ShiftLabel = New System.Windows.Forms.Label()
        Me.ShiftValue = New CapaUtil.TellaNoLabelFormat()
        Me.DateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DateValue = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.TerminalLabel = New System.Windows.Forms.Label()
        Me.TerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.SendModePanel = New System.Windows.Forms.Panel()
        Me.SmsRadio = New System.Windows.Forms.RadioButton()
        Me.EmailRadio = New System.Windows.Forms.RadioButton()
        Me.SendByLabel = New System.Windows.Forms.Label()
        Me.EndDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.TerminalEndValue = New CapaUtil.TellaNoLabelFormat()
        Me.EndDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndDateLabel = New System.Windows.Forms.Label()
        Me.StartDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.EndTerminalLabel = New System.Windows.Forms.Label()
        Me.EndTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDateValue = New CapaUtil.TellaNoLabelFormat()
        Me.StartTerminalSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.StartTerminalLabel = New System.Windows.Forms.Label()
        Me.StartTerminalValue = New CapaUtil.TellaNoLabelFormat()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.VipLinesCheck = New System.Windows.Forms.CheckBox()
        Me.TwoForOneLinesCheck = New System.Windows.Forms.CheckBox()
        Me.HappyHourLinesCheck = New System.Windows.Forms.CheckBox()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SeriesPanel = New System.Windows.Forms.Panel()
        Me.SeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.SeriesValue = New System.Windows.Forms.Label()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.EmployeePanel.SuspendLayout()
        Me.DocumentsPanel.SuspendLayout()
        Me.RepPanel.SuspendLayout()
        Me.CancelationPanel.SuspendLayout()
        Me.WaiterPanel.SuspendLayout()
        Me.SendModePanel.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.SeriesPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 262)
        Me.PanelPie.Size = New System.Drawing.Size(614, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Controls.Add(Me.EmployeePanel)
        Me.PanelPpal.Controls.Add(Me.SendModePanel)
        Me.PanelPpal.Controls.Add(Me.WaiterPanel)
        Me.PanelPpal.Controls.Add(Me.SeriesPanel)
        Me.PanelPpal.Controls.Add(Me.RepPanel)
        Me.PanelPpal.Controls.Add(Me.CancelationPanel)
        Me.PanelPpal.Controls.Add(Me.OptionsPanel)
        Me.PanelPpal.Controls.Add(Me.DocumentsPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(614, 331)
        Me.PanelPpal.Controls.SetChildIndex(Me.DocumentsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.OptionsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.CancelationPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.RepPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SeriesPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.WaiterPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.SendModePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.EmployeePanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40.0!
        Me.Calculator.BackColor = System.Drawing.Color.Black
        Me.Calculator.BackColorInterior = System.Drawing.Color.White
        Me.Calculator.BackColorPantalla = System.Drawing.Color.Black
        Me.Calculator.BordeExternoTeclas = 3
        Me.Calculator.BordeInternoTeclas = 2
        Me.Calculator.BorderColor = System.Drawing.Color.Black
        Me.Calculator.BorderRadius = 0
        Me.Calculator.BorderSize = 1
        Me.Calculator.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(5, 5)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Margin = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.Calculator.Name = "ZCalculadora1"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(210, 252)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'EmployeePanel
        '
        Me.EmployeePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EmployeePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeePanel.Controls.Add(Me.EmployeeEndSearchButton)
        Me.EmployeePanel.Controls.Add(Me.EmployeeStartSearchButton)
        Me.EmployeePanel.Controls.Add(Me.EmployeeEndValue)
        Me.EmployeePanel.Controls.Add(Me.EmployeeStartValue)
        Me.EmployeePanel.Controls.Add(Me.EmployeeEndLabel)
        Me.EmployeePanel.Controls.Add(Me.EmployeeStartLabel)
        Me.EmployeePanel.Location = New System.Drawing.Point(220, 5)
        Me.EmployeePanel.Name = "Panel1"
        Me.EmployeePanel.Size = New System.Drawing.Size(389, 252)
        Me.EmployeePanel.TabIndex = 34
        '
        'EmployeeEndSearchButton
        '
        Me.EmployeeEndSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeEndSearchButton.CausesValidation = False
        Me.EmployeeEndSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeEndSearchButton.Location = New System.Drawing.Point(299, 137)
        Me.EmployeeEndSearchButton.Name = "Buscar2"
        Me.EmployeeEndSearchButton.Size = New System.Drawing.Size(58, 30)
        Me.EmployeeEndSearchButton.TabIndex = 5
        Me.EmployeeEndSearchButton.TabStop = False
        Me.EmployeeEndSearchButton.Text = ". . ."
        Me.EmployeeEndSearchButton.UseVisualStyleBackColor = False
        '
        'EmployeeStartSearchButton
        '
        Me.EmployeeStartSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeStartSearchButton.CausesValidation = False
        Me.EmployeeStartSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeStartSearchButton.Location = New System.Drawing.Point(299, 83)
        Me.EmployeeStartSearchButton.Name = "Buscar1"
        Me.EmployeeStartSearchButton.Size = New System.Drawing.Size(58, 30)
        Me.EmployeeStartSearchButton.TabIndex = 4
        Me.EmployeeStartSearchButton.TabStop = False
        Me.EmployeeStartSearchButton.Text = ". . ."
        Me.EmployeeStartSearchButton.UseVisualStyleBackColor = False
        '
        'EmployeeEndValue
        '
        Me.EmployeeEndValue.BackColor = System.Drawing.Color.White
        Me.EmployeeEndValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeEndValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeEndValue.Location = New System.Drawing.Point(200, 137)
        Me.EmployeeEndValue.Name = "EmpleadoFin"
        Me.EmployeeEndValue.Size = New System.Drawing.Size(93, 30)
        Me.EmployeeEndValue.TabIndex = 3
        Me.EmployeeEndValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmployeeEndValue.Value = Nothing
        Me.EmployeeEndValue.VerFechaLimite = New Date(0L)
        '
        'EmployeeStartValue
        '
        Me.EmployeeStartValue.BackColor = System.Drawing.Color.White
        Me.EmployeeStartValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeStartValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.EmployeeStartValue.Location = New System.Drawing.Point(200, 83)
        Me.EmployeeStartValue.Name = "EmpleadoIni"
        Me.EmployeeStartValue.Size = New System.Drawing.Size(93, 30)
        Me.EmployeeStartValue.TabIndex = 2
        Me.EmployeeStartValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmployeeStartValue.Value = Nothing
        Me.EmployeeStartValue.VerFechaLimite = New Date(0L)
        '
        'EmployeeEndLabel
        '
        Me.EmployeeEndLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeEndLabel.ForeColor = System.Drawing.Color.Black
        Me.EmployeeEndLabel.Location = New System.Drawing.Point(30, 142)
        Me.EmployeeEndLabel.Name = "Label3"
        Me.EmployeeEndLabel.Size = New System.Drawing.Size(164, 20)
        Me.EmployeeEndLabel.TabIndex = 1
        Me.EmployeeEndLabel.Text = "EMPLEADO FINAL"
        '
        'EmployeeStartLabel
        '
        Me.EmployeeStartLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeStartLabel.ForeColor = System.Drawing.Color.Black
        Me.EmployeeStartLabel.Location = New System.Drawing.Point(30, 88)
        Me.EmployeeStartLabel.Name = "Label2"
        Me.EmployeeStartLabel.Size = New System.Drawing.Size(164, 20)
        Me.EmployeeStartLabel.TabIndex = 0
        Me.EmployeeStartLabel.Text = "EMPLEADO INICIAL"
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance1
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(441, 14)
        Me.AcceptButton.Name = "Aceptar"
        Me.AcceptButton.PressedAppearance = Appearance1
        Me.AcceptButton.Size = New System.Drawing.Size(136, 38)
        Me.AcceptButton.TabIndex = 7
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(35, 14)
        Me.CancelButton.Name = "Cancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(136, 38)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'DocumentsPanel
        '
        Me.DocumentsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentsPanel.Controls.Add(Me.DocumentSixButton)
        Me.DocumentsPanel.Controls.Add(Me.DocumentFiveButton)
        Me.DocumentsPanel.Controls.Add(Me.DocumentFourButton)
        Me.DocumentsPanel.Controls.Add(Me.DocumentTwoButton)
        Me.DocumentsPanel.Controls.Add(Me.DocumentOneButton)
        Me.DocumentsPanel.Location = New System.Drawing.Point(220, 5)
        Me.DocumentsPanel.Name = "Panel2"
        Me.DocumentsPanel.Size = New System.Drawing.Size(389, 252)
        Me.DocumentsPanel.TabIndex = 8
        Me.DocumentsPanel.Tag = ""
        Me.DocumentsPanel.Visible = False
        '
        'DocumentSixButton
        '
        Me.DocumentSixButton.Appearance = Appearance3
        Me.DocumentSixButton.BackColor = System.Drawing.Color.Transparent
        Me.DocumentSixButton.ConHover = True
        Me.DocumentSixButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DocumentSixButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.DocumentSixButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentSixButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DocumentSixButton.Image = Nothing
        Me.DocumentSixButton.Location = New System.Drawing.Point(31, 158)
        Me.DocumentSixButton.Name = "Documento6"
        Me.DocumentSixButton.PressedAppearance = Appearance3
        Me.DocumentSixButton.Size = New System.Drawing.Size(136, 28)
        Me.DocumentSixButton.TabIndex = 13
        Me.DocumentSixButton.Tag = "6"
        Me.DocumentSixButton.Text = "Fra. Rectificativas"
        Me.DocumentSixButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentSixButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DocumentFiveButton
        '
        Me.DocumentFiveButton.Appearance = Appearance4
        Me.DocumentFiveButton.BackColor = System.Drawing.Color.Transparent
        Me.DocumentFiveButton.ConHover = True
        Me.DocumentFiveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DocumentFiveButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.DocumentFiveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentFiveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DocumentFiveButton.Image = Nothing
        Me.DocumentFiveButton.Location = New System.Drawing.Point(219, 111)
        Me.DocumentFiveButton.Name = "Documento5"
        Me.DocumentFiveButton.PressedAppearance = Appearance4
        Me.DocumentFiveButton.Size = New System.Drawing.Size(136, 28)
        Me.DocumentFiveButton.TabIndex = 12
        Me.DocumentFiveButton.Tag = "5"
        Me.DocumentFiveButton.Text = "Todos"
        Me.DocumentFiveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentFiveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DocumentFourButton
        '
        Me.DocumentFourButton.Appearance = Appearance5
        Me.DocumentFourButton.BackColor = System.Drawing.Color.Transparent
        Me.DocumentFourButton.ConHover = True
        Me.DocumentFourButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DocumentFourButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.DocumentFourButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentFourButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DocumentFourButton.Image = Nothing
        Me.DocumentFourButton.Location = New System.Drawing.Point(219, 64)
        Me.DocumentFourButton.Name = "Documento4"
        Me.DocumentFourButton.PressedAppearance = Appearance5
        Me.DocumentFourButton.Size = New System.Drawing.Size(136, 28)
        Me.DocumentFourButton.TabIndex = 11
        Me.DocumentFourButton.Tag = "4"
        Me.DocumentFourButton.Text = "Albaranes"
        Me.DocumentFourButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentFourButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DocumentTwoButton
        '
        Me.DocumentTwoButton.Appearance = Appearance6
        Me.DocumentTwoButton.BackColor = System.Drawing.Color.Transparent
        Me.DocumentTwoButton.ConHover = True
        Me.DocumentTwoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DocumentTwoButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.DocumentTwoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentTwoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DocumentTwoButton.Image = Nothing
        Me.DocumentTwoButton.Location = New System.Drawing.Point(31, 111)
        Me.DocumentTwoButton.Name = "Documento2"
        Me.DocumentTwoButton.PressedAppearance = Appearance6
        Me.DocumentTwoButton.Size = New System.Drawing.Size(136, 28)
        Me.DocumentTwoButton.TabIndex = 9
        Me.DocumentTwoButton.Tag = "2"
        Me.DocumentTwoButton.Text = "Tickets Mesas"
        Me.DocumentTwoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentTwoButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DocumentOneButton
        '
        Me.DocumentOneButton.Appearance = Appearance7
        Me.DocumentOneButton.BackColor = System.Drawing.Color.Transparent
        Me.DocumentOneButton.ConHover = True
        Me.DocumentOneButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DocumentOneButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.DocumentOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentOneButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DocumentOneButton.Image = Nothing
        Me.DocumentOneButton.Location = New System.Drawing.Point(31, 64)
        Me.DocumentOneButton.Name = "Documento1"
        Me.DocumentOneButton.PressedAppearance = Appearance7
        Me.DocumentOneButton.Size = New System.Drawing.Size(136, 28)
        Me.DocumentOneButton.TabIndex = 8
        Me.DocumentOneButton.Tag = "1"
        Me.DocumentOneButton.Text = "Tickets Barra"
        Me.DocumentOneButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DocumentOneButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RepPanel
        '
        Me.RepPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepPanel.Controls.Add(Me.RepSearchTwoButton)
        Me.RepPanel.Controls.Add(Me.RepSearchOneButton)
        Me.RepPanel.Controls.Add(Me.RepTwoValue)
        Me.RepPanel.Controls.Add(Me.RepOneValue)
        Me.RepPanel.Controls.Add(Me.RepTwoLabel)
        Me.RepPanel.Controls.Add(Me.RepOneLabel)
        Me.RepPanel.Location = New System.Drawing.Point(220, 5)
        Me.RepPanel.Name = "Panel5"
        Me.RepPanel.Size = New System.Drawing.Size(389, 252)
        Me.RepPanel.TabIndex = 9
        '
        'RepSearchTwoButton
        '
        Me.RepSearchTwoButton.BackColor = System.Drawing.Color.Transparent
        Me.RepSearchTwoButton.CausesValidation = False
        Me.RepSearchTwoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepSearchTwoButton.Location = New System.Drawing.Point(299, 137)
        Me.RepSearchTwoButton.Name = "BuscarRep2"
        Me.RepSearchTwoButton.Size = New System.Drawing.Size(58, 30)
        Me.RepSearchTwoButton.TabIndex = 11
        Me.RepSearchTwoButton.TabStop = False
        Me.RepSearchTwoButton.Text = ". . ."
        Me.RepSearchTwoButton.UseVisualStyleBackColor = False
        '
        'RepSearchOneButton
        '
        Me.RepSearchOneButton.BackColor = System.Drawing.Color.Transparent
        Me.RepSearchOneButton.CausesValidation = False
        Me.RepSearchOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepSearchOneButton.Location = New System.Drawing.Point(299, 83)
        Me.RepSearchOneButton.Name = "BuscarRep1"
        Me.RepSearchOneButton.Size = New System.Drawing.Size(58, 30)
        Me.RepSearchOneButton.TabIndex = 10
        Me.RepSearchOneButton.TabStop = False
        Me.RepSearchOneButton.Text = ". . ."
        Me.RepSearchOneButton.UseVisualStyleBackColor = False
        '
        'RepTwoValue
        '
        Me.RepTwoValue.BackColor = System.Drawing.Color.White
        Me.RepTwoValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepTwoValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RepTwoValue.Location = New System.Drawing.Point(200, 137)
        Me.RepTwoValue.Name = "Rep2"
        Me.RepTwoValue.Size = New System.Drawing.Size(93, 30)
        Me.RepTwoValue.TabIndex = 9
        Me.RepTwoValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RepTwoValue.Value = Nothing
        Me.RepTwoValue.VerFechaLimite = New Date(0L)
        '
        'RepOneValue
        '
        Me.RepOneValue.BackColor = System.Drawing.Color.White
        Me.RepOneValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepOneValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RepOneValue.Location = New System.Drawing.Point(200, 83)
        Me.RepOneValue.Name = "Rep1"
        Me.RepOneValue.Size = New System.Drawing.Size(93, 30)
        Me.RepOneValue.TabIndex = 8
        Me.RepOneValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RepOneValue.Value = Nothing
        Me.RepOneValue.VerFechaLimite = New Date(0L)
        '
        'RepTwoLabel
        '
        Me.RepTwoLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepTwoLabel.ForeColor = System.Drawing.Color.Black
        Me.RepTwoLabel.Location = New System.Drawing.Point(30, 142)
        Me.RepTwoLabel.Name = "LblRep2"
        Me.RepTwoLabel.Size = New System.Drawing.Size(164, 20)
        Me.RepTwoLabel.TabIndex = 7
        Me.RepTwoLabel.Text = "REPARTIDOR FINAL"
        '
        'RepOneLabel
        '
        Me.RepOneLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepOneLabel.ForeColor = System.Drawing.Color.Black
        Me.RepOneLabel.Location = New System.Drawing.Point(30, 88)
        Me.RepOneLabel.Name = "LblRep1"
        Me.RepOneLabel.Size = New System.Drawing.Size(164, 20)
        Me.RepOneLabel.TabIndex = 6
        Me.RepOneLabel.Text = "REPARTIDOR INICIAL"
        '
        'CancelationPanel
        '
        Me.CancelationPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelationPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CancelationPanel.Controls.Add(Me.CancelationFourButton)
        Me.CancelationPanel.Controls.Add(Me.CancelationTwoButton)
        Me.CancelationPanel.Controls.Add(Me.CancelationThreeButton)
        Me.CancelationPanel.Controls.Add(Me.CancelationOneButton)
        Me.CancelationPanel.Location = New System.Drawing.Point(220, 5)
        Me.CancelationPanel.Name = "Panel3"
        Me.CancelationPanel.Size = New System.Drawing.Size(389, 252)
        Me.CancelationPanel.TabIndex = 9
        Me.CancelationPanel.Tag = ""
        Me.CancelationPanel.Visible = False
        '
        'CancelationFourButton
        '
        Me.CancelationFourButton.Appearance = Appearance8
        Me.CancelationFourButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelationFourButton.ConHover = True
        Me.CancelationFourButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelationFourButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.CancelationFourButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelationFourButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelationFourButton.Image = Nothing
        Me.CancelationFourButton.Location = New System.Drawing.Point(31, 173)
        Me.CancelationFourButton.Name = "Anul4"
        Me.CancelationFourButton.PressedAppearance = Appearance8
        Me.CancelationFourButton.Size = New System.Drawing.Size(324, 28)
        Me.CancelationFourButton.TabIndex = 12
        Me.CancelationFourButton.Tag = "4"
        Me.CancelationFourButton.Text = "Todos"
        Me.CancelationFourButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelationFourButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelationTwoButton
        '
        Me.CancelationTwoButton.Appearance = Appearance9
        Me.CancelationTwoButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelationTwoButton.ConHover = True
        Me.CancelationTwoButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelationTwoButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.CancelationTwoButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelationTwoButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelationTwoButton.Image = Nothing
        Me.CancelationTwoButton.Location = New System.Drawing.Point(31, 93)
        Me.CancelationTwoButton.Name = "Anul2"
        Me.CancelationTwoButton.PressedAppearance = Appearance9
        Me.CancelationTwoButton.Size = New System.Drawing.Size(324, 28)
        Me.CancelationTwoButton.TabIndex = 10
        Me.CancelationTwoButton.Tag = "2"
        Me.CancelationTwoButton.Text = "Solo las NO Enviadas a Cocina"
        Me.CancelationTwoButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelationTwoButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelationThreeButton
        '
        Me.CancelationThreeButton.Appearance = Appearance10
        Me.CancelationThreeButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelationThreeButton.ConHover = True
        Me.CancelationThreeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelationThreeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.CancelationThreeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelationThreeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelationThreeButton.Image = Nothing
        Me.CancelationThreeButton.Location = New System.Drawing.Point(31, 133)
        Me.CancelationThreeButton.Name = "Anul3"
        Me.CancelationThreeButton.PressedAppearance = Appearance10
        Me.CancelationThreeButton.Size = New System.Drawing.Size(324, 28)
        Me.CancelationThreeButton.TabIndex = 9
        Me.CancelationThreeButton.Tag = "3"
        Me.CancelationThreeButton.Text = "Solo con Emisión de Comprobante"
        Me.CancelationThreeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelationThreeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelationOneButton
        '
        Me.CancelationOneButton.Appearance = Appearance11
        Me.CancelationOneButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelationOneButton.ConHover = True
        Me.CancelationOneButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelationOneButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.ConEfectoDeProfundidad
        Me.CancelationOneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelationOneButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CancelationOneButton.Image = Nothing
        Me.CancelationOneButton.Location = New System.Drawing.Point(31, 49)
        Me.CancelationOneButton.Name = "Anul1"
        Me.CancelationOneButton.PressedAppearance = Appearance11
        Me.CancelationOneButton.Size = New System.Drawing.Size(324, 28)
        Me.CancelationOneButton.TabIndex = 8
        Me.CancelationOneButton.Tag = "1"
        Me.CancelationOneButton.Text = "Solo las Enviadas a Cocina"
        Me.CancelationOneButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelationOneButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'WaiterPanel
        '
        Me.WaiterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WaiterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaiterPanel.Controls.Add(Me.EmployeeSearchButton)
        Me.WaiterPanel.Controls.Add(Me.EmployeeLabel)
        Me.WaiterPanel.Controls.Add(Me.EmployeeValue)
        Me.WaiterPanel.Controls.Add(Me.ShiftSearchButton)
        Me.WaiterPanel.Controls.Add(Me.ShiftLabel)
        Me.WaiterPanel.Controls.Add(Me.ShiftValue)
        Me.WaiterPanel.Controls.Add(Me.DateSearchButton)
        Me.WaiterPanel.Controls.Add(Me.DateLabel)
        Me.WaiterPanel.Controls.Add(Me.DateValue)
        Me.WaiterPanel.Controls.Add(Me.TerminalSearchButton)
        Me.WaiterPanel.Controls.Add(Me.TerminalLabel)
        Me.WaiterPanel.Controls.Add(Me.TerminalValue)
        Me.WaiterPanel.Location = New System.Drawing.Point(220, 5)
        Me.WaiterPanel.Name = "Panel4"
        Me.WaiterPanel.Size = New System.Drawing.Size(389, 252)
        Me.WaiterPanel.TabIndex = 10
        '
        'EmployeeSearchButton
        '
        Me.EmployeeSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EmployeeSearchButton.CausesValidation = False
        Me.EmployeeSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeSearchButton.Location = New System.Drawing.Point(290, 169)
        Me.EmployeeSearchButton.Name = "BuscarEmpleado"
        Me.EmployeeSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.EmployeeSearchButton.TabIndex = 11
        Me.EmployeeSearchButton.TabStop = False
        Me.EmployeeSearchButton.Text = ". . ."
        Me.EmployeeSearchButton.UseVisualStyleBackColor = False
        '
        'EmployeeLabel
        '
        Me.EmployeeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeLabel.Location = New System.Drawing.Point(46, 170)
        Me.EmployeeLabel.Name = "Label7"
        Me.EmployeeLabel.Size = New System.Drawing.Size(122, 21)
        Me.EmployeeLabel.TabIndex = 10
        Me.EmployeeLabel.Text = "Empleado"
        '
        'EmployeeValue
        '
        Me.EmployeeValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployeeValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeValue.Location = New System.Drawing.Point(174, 170)
        Me.EmployeeValue.Name = "Empleado"
        Me.EmployeeValue.Size = New System.Drawing.Size(99, 21)
        Me.EmployeeValue.TabIndex = 9
        Me.EmployeeValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EmployeeValue.Value = Nothing
        Me.EmployeeValue.VerFechaLimite = New Date(0L)
        '
        'ShiftSearchButton
        '
        Me.ShiftSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.ShiftSearchButton.CausesValidation = False
        Me.ShiftSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftSearchButton.Location = New System.Drawing.Point(290, 133)
        Me.ShiftSearchButton.Name = "BuscarTurno"
        Me.ShiftSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.ShiftSearchButton.TabIndex = 8
        Me.ShiftSearchButton.TabStop = False
        Me.ShiftSearchButton.Text = ". . ."
        Me.ShiftSearchButton.UseVisualStyleBackColor = False
        '
        'ShiftLabel
        '
        Me.ShiftLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftLabel.Location = New System.Drawing.Point(44, 134)
        Me.ShiftLabel.Name = "Label6"
        Me.ShiftLabel.Size = New System.Drawing.Size(124, 21)
        Me.ShiftLabel.TabIndex = 7
        Me.ShiftLabel.Text = "Turno"
        '
        'ShiftValue
        '
        Me.ShiftValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShiftValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShiftValue.Location = New System.Drawing.Point(174, 134)
        Me.ShiftValue.Name = "Turno"
        Me.ShiftValue.Size = New System.Drawing.Size(99, 21)
        Me.ShiftValue.TabIndex = 6
        Me.ShiftValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShiftValue.Value = Nothing
        Me.ShiftValue.VerFechaLimite = New Date(0L)
        '
        'DateSearchButton
        '
        Me.DateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.DateSearchButton.CausesValidation = False
        Me.DateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateSearchButton.Location = New System.Drawing.Point(290, 96)
        Me.DateSearchButton.Name = "BuscarFecha"
        Me.DateSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.DateSearchButton.TabIndex = 5
        Me.DateSearchButton.TabStop = False
        Me.DateSearchButton.Text = ". . ."
        Me.DateSearchButton.UseVisualStyleBackColor = False
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(43, 97)
        Me.DateLabel.Name = "Label5"
        Me.DateLabel.Size = New System.Drawing.Size(125, 21)
        Me.DateLabel.TabIndex = 4
        Me.DateLabel.Text = "Fecha"
        '
        'DateValue
        '
        Me.DateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateValue.Location = New System.Drawing.Point(174, 97)
        Me.DateValue.Name = "Fecha"
        Me.DateValue.Size = New System.Drawing.Size(99, 21)
        Me.DateValue.TabIndex = 3
        Me.DateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateValue.Value = Nothing
        Me.DateValue.VerFechaLimite = New Date(0L)
        '
        'TerminalSearchButton
        '
        Me.TerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.TerminalSearchButton.CausesValidation = False
        Me.TerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalSearchButton.Location = New System.Drawing.Point(290, 60)
        Me.TerminalSearchButton.Name = "BuscarTerminal"
        Me.TerminalSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.TerminalSearchButton.TabIndex = 2
        Me.TerminalSearchButton.TabStop = False
        Me.TerminalSearchButton.Text = ". . ."
        Me.TerminalSearchButton.UseVisualStyleBackColor = False
        '
        'TerminalLabel
        '
        Me.TerminalLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLabel.Location = New System.Drawing.Point(40, 61)
        Me.TerminalLabel.Name = "Label4"
        Me.TerminalLabel.Size = New System.Drawing.Size(128, 21)
        Me.TerminalLabel.TabIndex = 1
        Me.TerminalLabel.Text = "Terminal"
        '
        'TerminalValue
        '
        Me.TerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalValue.Location = New System.Drawing.Point(174, 61)
        Me.TerminalValue.Name = "Terminal"
        Me.TerminalValue.Size = New System.Drawing.Size(99, 21)
        Me.TerminalValue.TabIndex = 0
        Me.TerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalValue.Value = Nothing
        Me.TerminalValue.VerFechaLimite = New Date(0L)
        '
        'SendModePanel
        '
        Me.SendModePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SendModePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SendModePanel.Controls.Add(Me.SmsRadio)
        Me.SendModePanel.Controls.Add(Me.EmailRadio)
        Me.SendModePanel.Controls.Add(Me.SendByLabel)
        Me.SendModePanel.Controls.Add(Me.EndDateValue)
        Me.SendModePanel.Controls.Add(Me.TerminalEndValue)
        Me.SendModePanel.Controls.Add(Me.EndDateSearchButton)
        Me.SendModePanel.Controls.Add(Me.EndDateLabel)
        Me.SendModePanel.Controls.Add(Me.StartDateSearchButton)
        Me.SendModePanel.Controls.Add(Me.EndTerminalLabel)
        Me.SendModePanel.Controls.Add(Me.EndTerminalSearchButton)
        Me.SendModePanel.Controls.Add(Me.StartDateLabel)
        Me.SendModePanel.Controls.Add(Me.StartDateValue)
        Me.SendModePanel.Controls.Add(Me.StartTerminalSearchButton)
        Me.SendModePanel.Controls.Add(Me.StartTerminalLabel)
        Me.SendModePanel.Controls.Add(Me.StartTerminalValue)
        Me.SendModePanel.Location = New System.Drawing.Point(220, 5)
        Me.SendModePanel.Name = "Panel7"
        Me.SendModePanel.Size = New System.Drawing.Size(389, 252)
        Me.SendModePanel.TabIndex = 38
        '
        'SmsRadio
        '
        Me.SmsRadio.AutoSize = True
        Me.SmsRadio.Checked = True
        Me.SmsRadio.Location = New System.Drawing.Point(173, 176)
        Me.SmsRadio.Name = "RadioButtonSMS"
        Me.SmsRadio.Size = New System.Drawing.Size(61, 22)
        Me.SmsRadio.TabIndex = 18
        Me.SmsRadio.TabStop = True
        Me.SmsRadio.Text = "SMS"
        Me.SmsRadio.UseVisualStyleBackColor = True
        '
        'EmailRadio
        '
        Me.EmailRadio.AutoSize = True
        Me.EmailRadio.Location = New System.Drawing.Point(173, 202)
        Me.EmailRadio.Name = "RadioButtonEmail"
        Me.EmailRadio.Size = New System.Drawing.Size(71, 22)
        Me.EmailRadio.TabIndex = 17
        Me.EmailRadio.TabStop = True
        Me.EmailRadio.Text = "E-Mail"
        Me.EmailRadio.UseVisualStyleBackColor = True
        '
        'SendByLabel
        '
        Me.SendByLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendByLabel.Location = New System.Drawing.Point(40, 176)
        Me.SendByLabel.Name = "LabelEnviarPor"
        Me.SendByLabel.Size = New System.Drawing.Size(120, 21)
        Me.SendByLabel.TabIndex = 16
        Me.SendByLabel.Text = "Enviar Por"
        '
        'EndDateValue
        '
        Me.EndDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateValue.Location = New System.Drawing.Point(174, 141)
        Me.EndDateValue.Name = "FechaFin"
        Me.EndDateValue.Size = New System.Drawing.Size(99, 21)
        Me.EndDateValue.TabIndex = 13
        Me.EndDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateValue.Value = Nothing
        Me.EndDateValue.VerFechaLimite = New Date(0L)
        '
        'TerminalEndValue
        '
        Me.TerminalEndValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalEndValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalEndValue.Location = New System.Drawing.Point(174, 69)
        Me.TerminalEndValue.Name = "TerminalFin"
        Me.TerminalEndValue.Size = New System.Drawing.Size(99, 21)
        Me.TerminalEndValue.TabIndex = 12
        Me.TerminalEndValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TerminalEndValue.Value = Nothing
        Me.TerminalEndValue.VerFechaLimite = New Date(0L)
        '
        'EndDateSearchButton
        '
        Me.EndDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateSearchButton.CausesValidation = False
        Me.EndDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSearchButton.Location = New System.Drawing.Point(290, 140)
        Me.EndDateSearchButton.Name = "BuscarFechaFin"
        Me.EndDateSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.EndDateSearchButton.TabIndex = 11
        Me.EndDateSearchButton.TabStop = False
        Me.EndDateSearchButton.Text = ". . ."
        Me.EndDateSearchButton.UseVisualStyleBackColor = False
        '
        'EndDateLabel
        '
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(40, 141)
        Me.EndDateLabel.Name = "Label8"
        Me.EndDateLabel.Size = New System.Drawing.Size(120, 21)
        Me.EndDateLabel.TabIndex = 10
        Me.EndDateLabel.Text = "Fecha Final"
        '
        'StartDateSearchButton
        '
        Me.StartDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateSearchButton.CausesValidation = False
        Me.StartDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSearchButton.Location = New System.Drawing.Point(290, 104)
        Me.StartDateSearchButton.Name = "BuscarFechaIni"
        Me.StartDateSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.StartDateSearchButton.TabIndex = 8
        Me.StartDateSearchButton.TabStop = False
        Me.StartDateSearchButton.Text = ". . ."
        Me.StartDateSearchButton.UseVisualStyleBackColor = False
        '
        'EndTerminalLabel
        '
        Me.EndTerminalLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalLabel.Location = New System.Drawing.Point(40, 69)
        Me.EndTerminalLabel.Name = "Label9"
        Me.EndTerminalLabel.Size = New System.Drawing.Size(120, 21)
        Me.EndTerminalLabel.TabIndex = 7
        Me.EndTerminalLabel.Text = "Terminal Final"
        '
        'EndTerminalSearchButton
        '
        Me.EndTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.EndTerminalSearchButton.CausesValidation = False
        Me.EndTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTerminalSearchButton.Location = New System.Drawing.Point(290, 68)
        Me.EndTerminalSearchButton.Name = "BuscarTerminalFin"
        Me.EndTerminalSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.EndTerminalSearchButton.TabIndex = 5
        Me.EndTerminalSearchButton.TabStop = False
        Me.EndTerminalSearchButton.Text = ". . ."
        Me.EndTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'StartDateLabel
        '
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(40, 105)
        Me.StartDateLabel.Name = "Label10"
        Me.StartDateLabel.Size = New System.Drawing.Size(120, 21)
        Me.StartDateLabel.TabIndex = 4
        Me.StartDateLabel.Text = "Fecha Inicial"
        '
        'StartDateValue
        '
        Me.StartDateValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateValue.Location = New System.Drawing.Point(174, 105)
        Me.StartDateValue.Name = "FechaIni"
        Me.StartDateValue.Size = New System.Drawing.Size(99, 21)
        Me.StartDateValue.TabIndex = 3
        Me.StartDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateValue.Value = Nothing
        Me.StartDateValue.VerFechaLimite = New Date(0L)
        '
        'StartTerminalSearchButton
        '
        Me.StartTerminalSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.StartTerminalSearchButton.CausesValidation = False
        Me.StartTerminalSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalSearchButton.Location = New System.Drawing.Point(290, 32)
        Me.StartTerminalSearchButton.Name = "BuscarTerminalIni"
        Me.StartTerminalSearchButton.Size = New System.Drawing.Size(57, 22)
        Me.StartTerminalSearchButton.TabIndex = 2
        Me.StartTerminalSearchButton.TabStop = False
        Me.StartTerminalSearchButton.Text = ". . ."
        Me.StartTerminalSearchButton.UseVisualStyleBackColor = False
        '
        'StartTerminalLabel
        '
        Me.StartTerminalLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalLabel.Location = New System.Drawing.Point(40, 33)
        Me.StartTerminalLabel.Name = "Label11"
        Me.StartTerminalLabel.Size = New System.Drawing.Size(120, 21)
        Me.StartTerminalLabel.TabIndex = 1
        Me.StartTerminalLabel.Text = "Terminal Inicial"
        '
        'StartTerminalValue
        '
        Me.StartTerminalValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartTerminalValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTerminalValue.Location = New System.Drawing.Point(174, 33)
        Me.StartTerminalValue.Name = "TerminalIni"
        Me.StartTerminalValue.Size = New System.Drawing.Size(99, 21)
        Me.StartTerminalValue.TabIndex = 0
        Me.StartTerminalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartTerminalValue.Value = Nothing
        Me.StartTerminalValue.VerFechaLimite = New Date(0L)
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.VipLinesCheck)
        Me.OptionsPanel.Controls.Add(Me.TwoForOneLinesCheck)
        Me.OptionsPanel.Controls.Add(Me.HappyHourLinesCheck)
        Me.OptionsPanel.Location = New System.Drawing.Point(220, 5)
        Me.OptionsPanel.Name = "Panel8"
        Me.OptionsPanel.Size = New System.Drawing.Size(389, 252)
        Me.OptionsPanel.TabIndex = 39
        Me.OptionsPanel.Tag = ""
        Me.OptionsPanel.Visible = False
        '
        'VipLinesCheck
        '
        Me.VipLinesCheck.AutoSize = True
        Me.VipLinesCheck.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VipLinesCheck.Location = New System.Drawing.Point(41, 151)
        Me.VipLinesCheck.Name = "Opc3"
        Me.VipLinesCheck.Size = New System.Drawing.Size(205, 30)
        Me.VipLinesCheck.TabIndex = 2
        Me.VipLinesCheck.Text = "Incluir Líneas Vip"
        Me.VipLinesCheck.UseVisualStyleBackColor = True
        '
        'TwoForOneLinesCheck
        '
        Me.TwoForOneLinesCheck.AutoSize = True
        Me.TwoForOneLinesCheck.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TwoForOneLinesCheck.Location = New System.Drawing.Point(41, 110)
        Me.TwoForOneLinesCheck.Name = "Opc2"
        Me.TwoForOneLinesCheck.Size = New System.Drawing.Size(279, 30)
        Me.TwoForOneLinesCheck.TabIndex = 1
        Me.TwoForOneLinesCheck.Text = "Incluir Líneas Dos x Uno"
        Me.TwoForOneLinesCheck.UseVisualStyleBackColor = True
        '
        'HappyHourLinesCheck
        '
        Me.HappyHourLinesCheck.AutoSize = True
        Me.HappyHourLinesCheck.BackColor = System.Drawing.Color.White
        Me.HappyHourLinesCheck.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HappyHourLinesCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HappyHourLinesCheck.Location = New System.Drawing.Point(41, 69)
        Me.HappyHourLinesCheck.Name = "Opc1"
        Me.HappyHourLinesCheck.Size = New System.Drawing.Size(304, 30)
        Me.HappyHourLinesCheck.TabIndex = 0
        Me.HappyHourLinesCheck.Text = "Incluir Líneas de Hora Feliz"
        Me.HappyHourLinesCheck.UseVisualStyleBackColor = False
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance12
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(244, 14)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance12
        Me.HelpButton.Size = New System.Drawing.Size(136, 38)
        Me.HelpButton.TabIndex = 8
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        Me.HelpButton.Visible = False
        '
        'SeriesPanel
        '
        Me.SeriesPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesPanel.Controls.Add(Me.SeriesValue)
        Me.SeriesPanel.Controls.Add(Me.SeriesSearchButton)
        Me.SeriesPanel.Controls.Add(Me.SeriesLabel)
        Me.SeriesPanel.Location = New System.Drawing.Point(220, 5)
        Me.SeriesPanel.Name = "Panel6"
        Me.SeriesPanel.Size = New System.Drawing.Size(389, 252)
        Me.SeriesPanel.TabIndex = 40
        '
        'SeriesSearchButton
        '
        Me.SeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesSearchButton.CausesValidation = False
        Me.SeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearchButton.Location = New System.Drawing.Point(299, 83)
        Me.SeriesSearchButton.Name = "BuscarSerie"
        Me.SeriesSearchButton.Size = New System.Drawing.Size(58, 30)
        Me.SeriesSearchButton.TabIndex = 10
        Me.SeriesSearchButton.TabStop = False
        Me.SeriesSearchButton.Text = ". . ."
        Me.SeriesSearchButton.UseVisualStyleBackColor = False
        '
        'SeriesLabel
        '
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.ForeColor = System.Drawing.Color.Black
        Me.SeriesLabel.Location = New System.Drawing.Point(30, 88)
        Me.SeriesLabel.Name = "Label12"
        Me.SeriesLabel.Size = New System.Drawing.Size(80, 20)
        Me.SeriesLabel.TabIndex = 6
        Me.SeriesLabel.Text = "SERIE"
        '
        'SeriesValue
        '
        Me.SeriesValue.BackColor = System.Drawing.Color.White
        Me.SeriesValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesValue.ForeColor = System.Drawing.Color.Black
        Me.SeriesValue.Location = New System.Drawing.Point(104, 82)
        Me.SeriesValue.Name = "Serie"
        Me.SeriesValue.Size = New System.Drawing.Size(189, 30)
        Me.SeriesValue.TabIndex = 11
        Me.SeriesValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportParametersForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(614, 331)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "zFormParametrosInformes"
        Me.ShowInTaskbar = False
        Me.Text = " "
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.EmployeePanel.ResumeLayout(False)
        Me.DocumentsPanel.ResumeLayout(False)
        Me.RepPanel.ResumeLayout(False)
        Me.CancelationPanel.ResumeLayout(False)
        Me.WaiterPanel.ResumeLayout(False)
        Me.SendModePanel.ResumeLayout(False)
        Me.SendModePanel.PerformLayout()
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.SeriesPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents EmployeePanel As System.Windows.Forms.Panel
    Friend WithEvents EmployeeEndLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeStartLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeStartValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmployeeEndValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmployeeEndSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EmployeeStartSearchButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentsPanel As System.Windows.Forms.Panel
    Friend WithEvents DocumentFiveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentFourButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentTwoButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentOneButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelationPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelationFourButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelationTwoButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelationThreeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelationOneButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents WaiterPanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TerminalLabel As System.Windows.Forms.Label
    Friend WithEvents TerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EmployeeSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ShiftSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
    Friend WithEvents ShiftValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DocumentSixButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RepPanel As System.Windows.Forms.Panel
    Friend WithEvents RepSearchTwoButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RepSearchOneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RepTwoValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RepOneValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents RepTwoLabel As System.Windows.Forms.Label
    Friend WithEvents RepOneLabel As System.Windows.Forms.Label
    Friend WithEvents SendModePanel As System.Windows.Forms.Panel
    Friend WithEvents TerminalEndValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents EndTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartTerminalSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents StartTerminalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents EndDateValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents VipLinesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TwoForOneLinesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents HappyHourLinesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SmsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents EmailRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SendByLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SeriesPanel As System.Windows.Forms.Panel
    Friend WithEvents SeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesValue As System.Windows.Forms.Label
End Class
