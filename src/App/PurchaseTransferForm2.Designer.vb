<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseTransferForm2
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FileNameOption = New CapaUtil.TellaNoEditorOption()
        Me.TransferTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.PaymentTransferCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseTransferCheck = New CapaUtil.TellaNoEditorCheck()
        Me.EndDateEditor = New CapaUtil.TellaNoEditorTexto()
        Me.FechaInicial = New CapaUtil.TellaNoEditorTexto()
        Me.SeriesEditor = New CapaUtil.TellaNoEditorTexto()
        Me.SearchTermButton = New CapaUtil.TellaNoBotonClick()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.SearchPathButton = New CapaUtil.TellaNoBotonClick()
        Me.PathLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SearchEndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SearchStartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FileNameOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransferTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.HistoryButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.TransferButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 290)
        Me.PanelPie.Size = New System.Drawing.Size(781, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(781, 359)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FileNameOption)
        Me.Panel1.Controls.Add(Me.TransferTypeOption)
        Me.Panel1.Controls.Add(Me.PaymentTransferCheck)
        Me.Panel1.Controls.Add(Me.PurchaseTransferCheck)
        Me.Panel1.Controls.Add(Me.EndDateEditor)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.SeriesEditor)
        Me.Panel1.Controls.Add(Me.SearchTermButton)
        Me.Panel1.Controls.Add(Me.Calculator)
        Me.Panel1.Controls.Add(Me.SearchPathButton)
        Me.Panel1.Controls.Add(Me.PathLabel)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.SearchEndDateButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SearchStartDateButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(770, 278)
        Me.Panel1.TabIndex = 23
        '
        'FileNameOption
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.FileNameOption.Appearance = Appearance1
        Me.FileNameOption.BackColor = System.Drawing.Color.Transparent
        Me.FileNameOption.BloquearEdicion = False
        Me.FileNameOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.FileNameOption.CheckedIndex = 0
        Me.FileNameOption.ItemAppearance = Appearance2
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Nombre Fichero Siempre Igual"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Nombre Fichero con Fecha y Hora"
        Me.FileNameOption.Items.Add(ValueListItem1)
        Me.FileNameOption.Items.Add(ValueListItem2)
        Me.FileNameOption.ItemSpacingVertical = 2
        Me.FileNameOption.Location = New System.Drawing.Point(327, 196)
        Me.FileNameOption.Name = "OpcionFicheros"
        Me.FileNameOption.Size = New System.Drawing.Size(237, 40)
        Me.FileNameOption.TabIndex = 121
        Me.FileNameOption.Text = "Nombre Fichero Siempre Igual"
        '
        'TransferTypeOption
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Me.TransferTypeOption.Appearance = Appearance5
        Me.TransferTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.TransferTypeOption.BloquearEdicion = False
        Me.TransferTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TransferTypeOption.CheckedIndex = 0
        Me.TransferTypeOption.ItemAppearance = Appearance6
        ValueListItem3.DataValue = 0
        ValueListItem3.DisplayText = "Traspaso Sage 50"
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Traspaso Contaplus Versión 2013 Release 16"
        Me.TransferTypeOption.Items.Add(ValueListItem3)
        Me.TransferTypeOption.Items.Add(ValueListItem4)
        Me.TransferTypeOption.ItemSpacingVertical = 2
        Me.TransferTypeOption.Location = New System.Drawing.Point(18, 197)
        Me.TransferTypeOption.Name = "TipoDeTraspaso"
        Me.TransferTypeOption.Size = New System.Drawing.Size(295, 39)
        Me.TransferTypeOption.TabIndex = 119
        Me.TransferTypeOption.Text = "Traspaso Sage 50"
        '
        'PaymentTransferCheck
        '
        Appearance7.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 9.0!
        Me.PaymentTransferCheck.Appearance = Appearance7
        Me.PaymentTransferCheck.BackColor = System.Drawing.Color.Transparent
        Me.PaymentTransferCheck.BitAsociado = 0
        Me.PaymentTransferCheck.BloquearEdicion = False
        Me.PaymentTransferCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PaymentTransferCheck.Location = New System.Drawing.Point(323, 108)
        Me.PaymentTransferCheck.Name = "TraspasoPagos"
        Me.PaymentTransferCheck.Size = New System.Drawing.Size(193, 18)
        Me.PaymentTransferCheck.TabIndex = 117
        Me.PaymentTransferCheck.Text = "Traspaso Pagos Facturas"
        '
        'PurchaseTransferCheck
        '
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.PurchaseTransferCheck.Appearance = Appearance8
        Me.PurchaseTransferCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseTransferCheck.BitAsociado = 0
        Me.PurchaseTransferCheck.BloquearEdicion = False
        Me.PurchaseTransferCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PurchaseTransferCheck.Location = New System.Drawing.Point(18, 108)
        Me.PurchaseTransferCheck.Name = "TraspasoCompras"
        Me.PurchaseTransferCheck.Size = New System.Drawing.Size(210, 18)
        Me.PurchaseTransferCheck.TabIndex = 116
        Me.PurchaseTransferCheck.Text = "Traspaso Facturas de Compra"
        '
        'EndDateEditor
        '
        Me.EndDateEditor.AutoSize = False
        Me.EndDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateEditor.Location = New System.Drawing.Point(416, 63)
        Me.EndDateEditor.Name = "FechaFinal"
        Me.EndDateEditor.Size = New System.Drawing.Size(100, 21)
        Me.EndDateEditor.TabIndex = 114
        '
        'FechaInicial
        '
        Me.FechaInicial.AutoSize = False
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(162, 63)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(100, 21)
        Me.FechaInicial.TabIndex = 113
        '
        'SeriesEditor
        '
        Me.SeriesEditor.AutoSize = False
        Me.SeriesEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesEditor.Location = New System.Drawing.Point(162, 18)
        Me.SeriesEditor.Name = "SerieI"
        Me.SeriesEditor.Size = New System.Drawing.Size(100, 21)
        Me.SeriesEditor.TabIndex = 112
        '
        'SearchTermButton
        '
        Me.SearchTermButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchTermButton.CausesValidation = False
        Me.SearchTermButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchTermButton.Location = New System.Drawing.Point(268, 18)
        Me.SearchTermButton.Name = "BuscarTerm1"
        Me.SearchTermButton.Size = New System.Drawing.Size(45, 21)
        Me.SearchTermButton.TabIndex = 106
        Me.SearchTermButton.TabStop = False
        Me.SearchTermButton.Text = ". . ."
        Me.SearchTermButton.UseVisualStyleBackColor = True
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
        Me.Calculator.CerosALaIzquierda = False
        Me.Calculator.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.Calculator.ColorTexto = System.Drawing.Color.Empty
        Me.Calculator.EnabledTeclas = True
        Me.Calculator.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.Calculator.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(575, 15)
        Me.Calculator.MargenDer = 3
        Me.Calculator.MargenInf = 4
        Me.Calculator.MargenIzq = 3
        Me.Calculator.MargenSup = 3
        Me.Calculator.Name = "Calcul"
        Me.Calculator.PantallaHeight = 25
        Me.Calculator.PantallaVisible = True
        Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Calculator.RadioTeclas = 4
        Me.Calculator.SeparacionVerBtn = 0
        Me.Calculator.SeparacionVerPant = 5
        Me.Calculator.SeperacionHorBtn = 0
        Me.Calculator.Size = New System.Drawing.Size(184, 234)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'SearchPathButton
        '
        Me.SearchPathButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchPathButton.CausesValidation = False
        Me.SearchPathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchPathButton.Location = New System.Drawing.Point(522, 150)
        Me.SearchPathButton.Name = "BuscarRuta"
        Me.SearchPathButton.Size = New System.Drawing.Size(45, 23)
        Me.SearchPathButton.TabIndex = 103
        Me.SearchPathButton.TabStop = False
        Me.SearchPathButton.Text = ". . ."
        Me.SearchPathButton.UseVisualStyleBackColor = True
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(103, 150)
        Me.PathLabel.Name = "RutaFichero"
        Me.PathLabel.Size = New System.Drawing.Size(413, 23)
        Me.PathLabel.TabIndex = 102
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PathLabel.Value = Nothing
        Me.PathLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 21)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "N. Serie Compras"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchEndDateButton
        '
        Me.SearchEndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchEndDateButton.CausesValidation = False
        Me.SearchEndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchEndDateButton.Location = New System.Drawing.Point(522, 63)
        Me.SearchEndDateButton.Name = "BuscarFecha2"
        Me.SearchEndDateButton.Size = New System.Drawing.Size(45, 21)
        Me.SearchEndDateButton.TabIndex = 78
        Me.SearchEndDateButton.TabStop = False
        Me.SearchEndDateButton.Text = ". . ."
        Me.SearchEndDateButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(320, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 21)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SearchStartDateButton
        '
        Me.SearchStartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchStartDateButton.CausesValidation = False
        Me.SearchStartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchStartDateButton.Location = New System.Drawing.Point(268, 63)
        Me.SearchStartDateButton.Name = "BuscarFecha1"
        Me.SearchStartDateButton.Size = New System.Drawing.Size(45, 21)
        Me.SearchStartDateButton.TabIndex = 76
        Me.SearchStartDateButton.TabStop = False
        Me.SearchStartDateButton.Text = ". . ."
        Me.SearchStartDateButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 21)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HistoryButton
        '
        Me.HistoryButton.Appearance = Appearance9
        Me.HistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoryButton.ConHover = True
        Me.HistoryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.HistoryButton.Image = Nothing
        Me.HistoryButton.Location = New System.Drawing.Point(408, 17)
        Me.HistoryButton.Name = "Historico"
        Me.HistoryButton.PressedAppearance = Appearance9
        Me.HistoryButton.Size = New System.Drawing.Size(141, 33)
        Me.HistoryButton.TabIndex = 99
        Me.HistoryButton.Text = "Histórico"
        Me.HistoryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HistoryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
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
        Me.HelpButton.Location = New System.Drawing.Point(230, 17)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance3
        Me.HelpButton.Size = New System.Drawing.Size(141, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance4
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(52, 17)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance4
        Me.ExitButton.Size = New System.Drawing.Size(141, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance10
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(586, 17)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance10
        Me.TransferButton.Size = New System.Drawing.Size(141, 33)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'FormTraspasoContabilidadCompras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 359)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoContabilidadCompras"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A CONTAPLUS COMPRAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.FileNameOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransferTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SearchEndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SearchStartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SearchPathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PathLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents SearchTermButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SeriesEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EndDateEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PaymentTransferCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseTransferCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TransferTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FileNameOption As CapaUtil.TellaNoEditorOption

End Class
