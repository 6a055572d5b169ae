<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.DocumentPanel = New System.Windows.Forms.Panel()
        Me.BarcodeHintLabel = New System.Windows.Forms.Label()
        Me.DocumentNumberLabel = New System.Windows.Forms.Label()
        Me.SearchDocumentLabel = New System.Windows.Forms.Label()
        Me.NumberSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.NumberLabel = New System.Windows.Forms.Label()
        Me.NumberValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.SeriesValueLabel = New System.Windows.Forms.Label()
        Me.SeriesLabel = New System.Windows.Forms.Label()
        Me.SearchSeriesButton = New CapaUtil.TellaNoBotonClick()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DocumentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 273)
        Me.PanelPie.Size = New System.Drawing.Size(770, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.DocumentPanel)
        Me.PanelPpal.Controls.Add(Me.Calculator)
        Me.PanelPpal.Size = New System.Drawing.Size(770, 342)
        Me.PanelPpal.Controls.SetChildIndex(Me.Calculator, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DocumentPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Calculator
        '
        Me.Calculator.AnguloGradienteTeclas = 40!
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
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(539, 12)
        Me.Calculator.MargenDer = 8
        Me.Calculator.MargenInf = 8
        Me.Calculator.MargenIzq = 8
        Me.Calculator.MargenSup = 8
        Me.Calculator.Name = "Calculadora"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 3
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(225, 249)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'DocumentPanel
        '
        Me.DocumentPanel.BackColor = System.Drawing.Color.White
        Me.DocumentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentPanel.Controls.Add(Me.BarcodeHintLabel)
        Me.DocumentPanel.Controls.Add(Me.DocumentNumberLabel)
        Me.DocumentPanel.Controls.Add(Me.SearchDocumentLabel)
        Me.DocumentPanel.Controls.Add(Me.NumberSearchButton)
        Me.DocumentPanel.Controls.Add(Me.NumberLabel)
        Me.DocumentPanel.Controls.Add(Me.NumberValueLabel)
        Me.DocumentPanel.Controls.Add(Me.SeriesValueLabel)
        Me.DocumentPanel.Controls.Add(Me.SeriesLabel)
        Me.DocumentPanel.Controls.Add(Me.SearchSeriesButton)
        Me.DocumentPanel.Location = New System.Drawing.Point(6, 12)
        Me.DocumentPanel.Name = "Panel5"
        Me.DocumentPanel.Size = New System.Drawing.Size(522, 249)
        Me.DocumentPanel.TabIndex = 68
        '
        'BarcodeHintLabel
        '
        Me.BarcodeHintLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeHintLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BarcodeHintLabel.Location = New System.Drawing.Point(30, 162)
        Me.BarcodeHintLabel.Name = "Label4"
        Me.BarcodeHintLabel.Size = New System.Drawing.Size(466, 40)
        Me.BarcodeHintLabel.TabIndex = 166
        Me.BarcodeHintLabel.Text = "Si dispone de un código de barras/QR con el número de documento a buscar, utilice " &
    "el scaner para la lectura."
        Me.BarcodeHintLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DocumentNumberLabel
        '
        Me.DocumentNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DocumentNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DocumentNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentNumberLabel.Location = New System.Drawing.Point(210, 202)
        Me.DocumentNumberLabel.Name = "NumeroABuscar"
        Me.DocumentNumberLabel.Size = New System.Drawing.Size(170, 23)
        Me.DocumentNumberLabel.TabIndex = 165
        Me.DocumentNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchDocumentLabel
        '
        Me.SearchDocumentLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchDocumentLabel.Location = New System.Drawing.Point(66, 202)
        Me.SearchDocumentLabel.Name = "Label3"
        Me.SearchDocumentLabel.Size = New System.Drawing.Size(138, 23)
        Me.SearchDocumentLabel.TabIndex = 164
        Me.SearchDocumentLabel.Text = "Documento a Buscar"
        Me.SearchDocumentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberSearchButton
        '
        Me.NumberSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.NumberSearchButton.CausesValidation = False
        Me.NumberSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberSearchButton.Location = New System.Drawing.Point(313, 88)
        Me.NumberSearchButton.Name = "BtnNumeroDoc"
        Me.NumberSearchButton.Size = New System.Drawing.Size(40, 23)
        Me.NumberSearchButton.TabIndex = 163
        Me.NumberSearchButton.TabStop = False
        Me.NumberSearchButton.Text = ". . ."
        Me.NumberSearchButton.UseVisualStyleBackColor = False
        '
        'NumberLabel
        '
        Me.NumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(66, 88)
        Me.NumberLabel.Name = "Label2"
        Me.NumberLabel.Size = New System.Drawing.Size(125, 23)
        Me.NumberLabel.TabIndex = 144
        Me.NumberLabel.Text = "Número Documento"
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberValueLabel
        '
        Me.NumberValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberValueLabel.Location = New System.Drawing.Point(210, 88)
        Me.NumberValueLabel.Name = "LblNumero"
        Me.NumberValueLabel.Size = New System.Drawing.Size(97, 23)
        Me.NumberValueLabel.TabIndex = 143
        Me.NumberValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'SeriesValueLabel
        '
        Me.SeriesValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesValueLabel.Location = New System.Drawing.Point(210, 33)
        Me.SeriesValueLabel.Name = "LblSerie"
        Me.SeriesValueLabel.Size = New System.Drawing.Size(97, 23)
        Me.SeriesValueLabel.TabIndex = 137
        Me.SeriesValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SeriesLabel
        '
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(66, 33)
        Me.SeriesLabel.Name = "LabelCh"
        Me.SeriesLabel.Size = New System.Drawing.Size(125, 23)
        Me.SeriesLabel.TabIndex = 122
        Me.SeriesLabel.Text = "Serie Documento"
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchSeriesButton
        '
        Me.SearchSeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchSeriesButton.CausesValidation = False
        Me.SearchSeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSeriesButton.Location = New System.Drawing.Point(312, 33)
        Me.SearchSeriesButton.Name = "BtnBuscarSerie"
        Me.SearchSeriesButton.Size = New System.Drawing.Size(40, 23)
        Me.SearchSeriesButton.TabIndex = 123
        Me.SearchSeriesButton.TabStop = False
        Me.SearchSeriesButton.Text = ". . ."
        Me.SearchSeriesButton.UseVisualStyleBackColor = False
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ClearButton.Appearance = Appearance5
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Nada
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(319, 13)
        Me.ClearButton.Name = "BtnBorrar"
        Me.ClearButton.PressedAppearance = Appearance5
        Me.ClearButton.Size = New System.Drawing.Size(131, 40)
        Me.ClearButton.TabIndex = 57
        Me.ClearButton.Text = "Borrar"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance6
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(51, 13)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance6
        Me.CancelButton.Size = New System.Drawing.Size(131, 40)
        Me.CancelButton.TabIndex = 56
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance7
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(587, 13)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance7
        Me.AcceptButton.Size = New System.Drawing.Size(131, 40)
        Me.AcceptButton.TabIndex = 55
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'DocumentSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 342)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvBuscarDocumentoPorNumero"
        Me.ShowInTaskbar = False
        Me.Text = "BÚSQUEDA DE DOCUMENTO POR NÚMERO"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DocumentPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents DocumentPanel As System.Windows.Forms.Panel
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SearchSeriesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SeriesValueLabel As System.Windows.Forms.Label
    Friend WithEvents NumberValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents BarcodeHintLabel As System.Windows.Forms.Label
    Friend WithEvents DocumentNumberLabel As System.Windows.Forms.Label
    Friend WithEvents SearchDocumentLabel As System.Windows.Forms.Label
    Friend WithEvents NumberSearchButton As CapaUtil.TellaNoBotonClick
End Class
