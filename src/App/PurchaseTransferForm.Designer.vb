<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PurchaseTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FileNameOptions = New CapaUtil.TellaNoEditorOption()
        Me.PaymentTransferCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PurchaseTransferCheck = New CapaUtil.TellaNoEditorCheck()
        Me.EndDateInput = New CapaUtil.TellaNoEditorTexto()
        Me.FechaInicial = New CapaUtil.TellaNoEditorTexto()
        Me.SeriesInput = New CapaUtil.TellaNoEditorTexto()
        Me.SeriesSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.BrowsePathButton = New CapaUtil.TellaNoBotonClick()
        Me.FilePathDisplay = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HistoryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TransferButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FileNameOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeriesInput, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.FileNameOptions)
        Me.Panel1.Controls.Add(Me.PaymentTransferCheck)
        Me.Panel1.Controls.Add(Me.PurchaseTransferCheck)
        Me.Panel1.Controls.Add(Me.EndDateInput)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.SeriesInput)
        Me.Panel1.Controls.Add(Me.SeriesSearchButton)
        Me.Panel1.Controls.Add(Me.Calculator)
        Me.Panel1.Controls.Add(Me.BrowsePathButton)
        Me.Panel1.Controls.Add(Me.FilePathDisplay)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.EndDateButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.StartDateButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(770, 278)
        Me.Panel1.TabIndex = 23
        '
        'FileNameOptions
        '
        Appearance19.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.FontData.Name = "Arial"
        Appearance19.FontData.SizeInPoints = 9.0!
        Me.FileNameOptions.Appearance = Appearance19
        Me.FileNameOptions.BackColor = System.Drawing.Color.Transparent
        Me.FileNameOptions.BloquearEdicion = False
        Me.FileNameOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.FileNameOptions.CheckedIndex = 0
        Me.FileNameOptions.ItemAppearance = Appearance20
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Nombre Fichero Siempre Igual"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Nombre Fichero con Fecha y Hora"
        Me.FileNameOptions.Items.Add(ValueListItem1)
        Me.FileNameOptions.Items.Add(ValueListItem2)
        Me.FileNameOptions.ItemSpacingVertical = 2
        Me.FileNameOptions.Location = New System.Drawing.Point(18, 199)
        Me.FileNameOptions.Name = "OpcionFicheros"
        Me.FileNameOptions.Size = New System.Drawing.Size(237, 40)
        Me.FileNameOptions.TabIndex = 121
        Me.FileNameOptions.Text = "Nombre Fichero Siempre Igual"
        '
        'PaymentTransferCheck
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 9.0!
        Me.PaymentTransferCheck.Appearance = Appearance23
        Me.PaymentTransferCheck.BackColor = System.Drawing.Color.Transparent
        Me.PaymentTransferCheck.BitAsociado = CType(0, Byte)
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
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.PurchaseTransferCheck.Appearance = Appearance24
        Me.PurchaseTransferCheck.BackColor = System.Drawing.Color.Transparent
        Me.PurchaseTransferCheck.BitAsociado = CType(0, Byte)
        Me.PurchaseTransferCheck.BloquearEdicion = False
        Me.PurchaseTransferCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PurchaseTransferCheck.Location = New System.Drawing.Point(18, 108)
        Me.PurchaseTransferCheck.Name = "TraspasoCompras"
        Me.PurchaseTransferCheck.Size = New System.Drawing.Size(210, 18)
        Me.PurchaseTransferCheck.TabIndex = 116
        Me.PurchaseTransferCheck.Text = "Traspaso Facturas de Compra"
        '
        'EndDateInput
        '
        Me.EndDateInput.AutoSize = False
        Me.EndDateInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateInput.Location = New System.Drawing.Point(416, 63)
        Me.EndDateInput.Name = "FechaFinal"
        Me.EndDateInput.Size = New System.Drawing.Size(100, 21)
        Me.EndDateInput.TabIndex = 114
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
        'SeriesInput
        '
        Me.SeriesInput.AutoSize = False
        Me.SeriesInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesInput.Location = New System.Drawing.Point(162, 18)
        Me.SeriesInput.Name = "SerieI"
        Me.SeriesInput.Size = New System.Drawing.Size(100, 21)
        Me.SeriesInput.TabIndex = 112
        '
        'SeriesSearchButton
        '
        Me.SeriesSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesSearchButton.CausesValidation = False
        Me.SeriesSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesSearchButton.Location = New System.Drawing.Point(268, 18)
        Me.SeriesSearchButton.Name = "BuscarTerm1"
        Me.SeriesSearchButton.Size = New System.Drawing.Size(45, 21)
        Me.SeriesSearchButton.TabIndex = 106
        Me.SeriesSearchButton.TabStop = False
        Me.SeriesSearchButton.Text = ". . ."
        Me.SeriesSearchButton.UseVisualStyleBackColor = True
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
        'BrowsePathButton
        '
        Me.BrowsePathButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowsePathButton.CausesValidation = False
        Me.BrowsePathButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowsePathButton.Location = New System.Drawing.Point(522, 150)
        Me.BrowsePathButton.Name = "BuscarRuta"
        Me.BrowsePathButton.Size = New System.Drawing.Size(45, 23)
        Me.BrowsePathButton.TabIndex = 103
        Me.BrowsePathButton.TabStop = False
        Me.BrowsePathButton.Text = ". . ."
        Me.BrowsePathButton.UseVisualStyleBackColor = True
        '
        'FilePathDisplay
        '
        Me.FilePathDisplay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilePathDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilePathDisplay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilePathDisplay.Location = New System.Drawing.Point(103, 150)
        Me.FilePathDisplay.Name = "RutaFichero"
        Me.FilePathDisplay.Size = New System.Drawing.Size(413, 23)
        Me.FilePathDisplay.TabIndex = 102
        Me.FilePathDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FilePathDisplay.Value = Nothing
        Me.FilePathDisplay.VerFechaLimite = New Date(CType(0, Long))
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
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(522, 63)
        Me.EndDateButton.Name = "BuscarFecha2"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 21)
        Me.EndDateButton.TabIndex = 78
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = True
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
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(268, 63)
        Me.StartDateButton.Name = "BuscarFecha1"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 21)
        Me.StartDateButton.TabIndex = 76
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = True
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
        Me.HelpButton.Appearance = Appearance10
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(230, 17)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance10
        Me.HelpButton.Size = New System.Drawing.Size(141, 33)
        Me.HelpButton.TabIndex = 97
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(52, 17)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(141, 33)
        Me.ExitButton.TabIndex = 95
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'TransferButton
        '
        Me.TransferButton.Appearance = Appearance12
        Me.TransferButton.BackColor = System.Drawing.Color.Transparent
        Me.TransferButton.ConHover = True
        Me.TransferButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TransferButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Guardar
        Me.TransferButton.Image = Nothing
        Me.TransferButton.Location = New System.Drawing.Point(586, 17)
        Me.TransferButton.Name = "Traspasar"
        Me.TransferButton.PressedAppearance = Appearance12
        Me.TransferButton.Size = New System.Drawing.Size(141, 33)
        Me.TransferButton.TabIndex = 96
        Me.TransferButton.Text = "Traspasar"
        Me.TransferButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TransferButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'PurchaseTransferForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 359)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoContabilidadComprasSage200"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A CONTAPLUS COMPRAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.FileNameOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeriesInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BrowsePathButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FilePathDisplay As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents SeriesSearchButton As CapaUtil.TellaNoBotonClick
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TransferButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FolderDialog As FolderBrowserDialog
    Friend WithEvents SeriesInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents EndDateInput As CapaUtil.TellaNoEditorTexto
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PaymentTransferCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents PurchaseTransferCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FileNameOptions As CapaUtil.TellaNoEditorOption
End Class
