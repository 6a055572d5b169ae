Partial Class AccountingExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlagCheckI = New System.Windows.Forms.CheckBox()
        Me.FlagCheckH = New System.Windows.Forms.CheckBox()
        Me.EditorOptionB = New CapaUtil.TellaNoEditorOption()
        Me.EditorOptionA = New CapaUtil.TellaNoEditorOption()
        Me.FolderButton = New CapaUtil.TellaNoBotonClick()
        Me.FlagCheckG = New System.Windows.Forms.CheckBox()
        Me.NoteLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlagCheckF = New System.Windows.Forms.CheckBox()
        Me.FlagCheckA = New System.Windows.Forms.CheckBox()
        Me.FlagCheckB = New System.Windows.Forms.CheckBox()
        Me.FlagCheckC = New System.Windows.Forms.CheckBox()
        Me.FlagCheckD = New System.Windows.Forms.CheckBox()
        Me.FlagCheckE = New System.Windows.Forms.CheckBox()
        Me.CalculatorControl = New CapaUtil.zCalculadora()
        Me.AmountEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FechaInicial = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AmountButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AccountEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NameEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.AccountButton = New CapaUtil.TellaNoBotonClick()
        Me.AccountLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NameButton = New CapaUtil.TellaNoBotonClick()
        Me.NameLabelFormat = New CapaUtil.TellaNoLabelFormat()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.FlagCheckJ = New System.Windows.Forms.CheckBox()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.EditorOptionB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditorOptionA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.ClearButton)
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 481)
        Me.PanelPie.Size = New System.Drawing.Size(834, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(834, 550)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FlagCheckJ)
        Me.Panel1.Controls.Add(Me.FlagCheckI)
        Me.Panel1.Controls.Add(Me.FlagCheckH)
        Me.Panel1.Controls.Add(Me.EditorOptionB)
        Me.Panel1.Controls.Add(Me.EditorOptionA)
        Me.Panel1.Controls.Add(Me.FolderButton)
        Me.Panel1.Controls.Add(Me.FlagCheckG)
        Me.Panel1.Controls.Add(Me.NoteLabelFormat)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FlagCheckF)
        Me.Panel1.Controls.Add(Me.FlagCheckA)
        Me.Panel1.Controls.Add(Me.FlagCheckB)
        Me.Panel1.Controls.Add(Me.FlagCheckC)
        Me.Panel1.Controls.Add(Me.FlagCheckD)
        Me.Panel1.Controls.Add(Me.FlagCheckE)
        Me.Panel1.Controls.Add(Me.CalculatorControl)
        Me.Panel1.Controls.Add(Me.AmountEditor)
        Me.Panel1.Controls.Add(Me.FechaInicial)
        Me.Panel1.Controls.Add(Me.AmountButton)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DateButton)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.AccountEditor)
        Me.Panel1.Controls.Add(Me.NameEditor)
        Me.Panel1.Controls.Add(Me.AccountButton)
        Me.Panel1.Controls.Add(Me.AccountLabelFormat)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.NameButton)
        Me.Panel1.Controls.Add(Me.NameLabelFormat)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(821, 472)
        Me.Panel1.TabIndex = 22
        '
        'FlagCheckI
        '
        Me.FlagCheckI.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckI.Location = New System.Drawing.Point(13, 392)
        Me.FlagCheckI.Name = "Incluir_FechaOperacion"
        Me.FlagCheckI.Size = New System.Drawing.Size(486, 20)
        Me.FlagCheckI.TabIndex = 110
        Me.FlagCheckI.Text = "Generar el Fichero Incluyendo la Fecha de Operación"
        Me.FlagCheckI.UseVisualStyleBackColor = True
        '
        'FlagCheckH
        '
        Me.FlagCheckH.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckH.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckH.Location = New System.Drawing.Point(283, 227)
        Me.FlagCheckH.Name = "RemesasSEPA"
        Me.FlagCheckH.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckH.TabIndex = 108
        Me.FlagCheckH.Text = "Traspaso Remesas (SEPA)"
        Me.FlagCheckH.UseVisualStyleBackColor = True
        '
        'EditorOptionB
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.EditorOptionB.Appearance = Appearance3
        Me.EditorOptionB.BackColor = System.Drawing.Color.Transparent
        Me.EditorOptionB.BloquearEdicion = False
        Me.EditorOptionB.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditorOptionB.CheckedIndex = 0
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.EditorOptionB.ItemAppearance = Appearance4
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Nombre Fichero Siempre Igual"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Nombre Fichero con Fecha y Hora"
        Me.EditorOptionB.Items.Add(ValueListItem1)
        Me.EditorOptionB.Items.Add(ValueListItem2)
        Me.EditorOptionB.ItemSpacingVertical = 2
        Me.EditorOptionB.Location = New System.Drawing.Point(533, 372)
        Me.EditorOptionB.Name = "OpcionFicheros"
        Me.EditorOptionB.Size = New System.Drawing.Size(276, 40)
        Me.EditorOptionB.TabIndex = 106
        Me.EditorOptionB.Text = "Nombre Fichero Siempre Igual"
        '
        'EditorOptionA
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.EditorOptionA.Appearance = Appearance1
        Me.EditorOptionA.BackColor = System.Drawing.Color.Transparent
        Me.EditorOptionA.BloquearEdicion = False
        Me.EditorOptionA.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditorOptionA.CheckedIndex = 0
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.EditorOptionA.ItemAppearance = Appearance2
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Traspaso Sage 50"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Traspaso Contaplus Versión 2013 Release 16"
        Me.EditorOptionA.Items.Add(ValueListItem3)
        Me.EditorOptionA.Items.Add(ValueListItem4)
        Me.EditorOptionA.ItemSpacingVertical = 2
        Me.EditorOptionA.Location = New System.Drawing.Point(533, 314)
        Me.EditorOptionA.Name = "TipoDeTraspaso"
        Me.EditorOptionA.Size = New System.Drawing.Size(288, 43)
        Me.EditorOptionA.TabIndex = 102
        Me.EditorOptionA.Text = "Traspaso Sage 50"
        '
        'FolderButton
        '
        Me.FolderButton.BackColor = System.Drawing.Color.Transparent
        Me.FolderButton.CausesValidation = False
        Me.FolderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FolderButton.Location = New System.Drawing.Point(505, 281)
        Me.FolderButton.Name = "BuscarRuta"
        Me.FolderButton.Size = New System.Drawing.Size(45, 23)
        Me.FolderButton.TabIndex = 100
        Me.FolderButton.TabStop = False
        Me.FolderButton.Text = ". . ."
        Me.FolderButton.UseVisualStyleBackColor = True
        '
        'FlagCheckG
        '
        Me.FlagCheckG.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckG.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckG.Location = New System.Drawing.Point(14, 314)
        Me.FlagCheckG.Name = "NumTic"
        Me.FlagCheckG.Size = New System.Drawing.Size(485, 71)
        Me.FlagCheckG.TabIndex = 87
        Me.FlagCheckG.Text = "Poner en las Descripciones de los Asientos de Tickets los Números de Tickets Corr" & _
    "espondientes (Sólo en el Asiento de IVA y con Asientos Agrupados)"
        Me.FlagCheckG.UseVisualStyleBackColor = True
        '
        'NoteLabelFormat
        '
        Me.NoteLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NoteLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabelFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabelFormat.Location = New System.Drawing.Point(98, 281)
        Me.NoteLabelFormat.Name = "RutaFichero"
        Me.NoteLabelFormat.Size = New System.Drawing.Size(401, 23)
        Me.NoteLabelFormat.TabIndex = 86
        Me.NoteLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NoteLabelFormat.Value = Nothing
        Me.NoteLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 281)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 23)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Ruta Fichero"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlagCheckF
        '
        Me.FlagCheckF.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckF.Location = New System.Drawing.Point(283, 199)
        Me.FlagCheckF.Name = "TraspasoCaja"
        Me.FlagCheckF.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckF.TabIndex = 83
        Me.FlagCheckF.Text = "Traspaso Caja"
        Me.FlagCheckF.UseVisualStyleBackColor = True
        '
        'FlagCheckA
        '
        Me.FlagCheckA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckA.Location = New System.Drawing.Point(283, 171)
        Me.FlagCheckA.Name = "TraspasoFR"
        Me.FlagCheckA.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckA.TabIndex = 82
        Me.FlagCheckA.Text = "Traspaso Facturas Rectificativas"
        Me.FlagCheckA.UseVisualStyleBackColor = True
        '
        'FlagCheckB
        '
        Me.FlagCheckB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckB.Location = New System.Drawing.Point(283, 143)
        Me.FlagCheckB.Name = "TraspasoFA"
        Me.FlagCheckB.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckB.TabIndex = 81
        Me.FlagCheckB.Text = "Traspaso Facturas de Albaranes"
        Me.FlagCheckB.UseVisualStyleBackColor = True
        '
        'FlagCheckC
        '
        Me.FlagCheckC.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckC.Location = New System.Drawing.Point(14, 199)
        Me.FlagCheckC.Name = "TraspasoFM"
        Me.FlagCheckC.Size = New System.Drawing.Size(240, 50)
        Me.FlagCheckC.TabIndex = 80
        Me.FlagCheckC.Text = "Traspaso Facturas de Mesas (Versión de BDP inferior a la 31)"
        Me.FlagCheckC.UseVisualStyleBackColor = True
        '
        'FlagCheckD
        '
        Me.FlagCheckD.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckD.Location = New System.Drawing.Point(14, 171)
        Me.FlagCheckD.Name = "TraspasoTM"
        Me.FlagCheckD.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckD.TabIndex = 79
        Me.FlagCheckD.Text = "Traspaso Tickets de Mesas"
        Me.FlagCheckD.UseVisualStyleBackColor = True
        '
        'FlagCheckE
        '
        Me.FlagCheckE.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckE.Location = New System.Drawing.Point(14, 143)
        Me.FlagCheckE.Name = "TraspasoTB"
        Me.FlagCheckE.Size = New System.Drawing.Size(240, 22)
        Me.FlagCheckE.TabIndex = 78
        Me.FlagCheckE.Text = "Traspaso Tickets de Barra"
        Me.FlagCheckE.UseVisualStyleBackColor = True
        '
        'CalculatorControl
        '
        Me.CalculatorControl.AnguloGradienteTeclas = 40.0!
        Me.CalculatorControl.BackColor = System.Drawing.Color.Black
        Me.CalculatorControl.BackColorInterior = System.Drawing.Color.WhiteSmoke
        Me.CalculatorControl.BackColorPantalla = System.Drawing.Color.Black
        Me.CalculatorControl.BackColorTeclas = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CalculatorControl.BordeExternoTeclas = 3
        Me.CalculatorControl.BordeInternoTeclas = 2
        Me.CalculatorControl.BorderColor = System.Drawing.Color.Black
        Me.CalculatorControl.BorderRadius = 0
        Me.CalculatorControl.BorderSize = 1
        Me.CalculatorControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculatorControl.CerosALaIzquierda = False
        Me.CalculatorControl.ColorBaseRestyling = System.Drawing.Color.Empty
        Me.CalculatorControl.ColorTexto = System.Drawing.Color.Empty
        Me.CalculatorControl.EnabledTeclas = True
        Me.CalculatorControl.EstiloTeclas = CapaUtil.zModTiposTPV.EstilosTecla.Texto
        Me.CalculatorControl.EstiloVisual = CapaUtil.zCalculadora.TipoEstiloVisual.Completo
        Me.CalculatorControl.ForeColorPantalla = System.Drawing.Color.White
        Me.CalculatorControl.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Redonda
        Me.CalculatorControl.LabCal = ""
        Me.CalculatorControl.Location = New System.Drawing.Point(559, 8)
        Me.CalculatorControl.MargenDer = 3
        Me.CalculatorControl.MargenInf = 4
        Me.CalculatorControl.MargenIzq = 3
        Me.CalculatorControl.MargenSup = 3
        Me.CalculatorControl.Name = "Calcul"
        Me.CalculatorControl.PantallaHeight = 25
        Me.CalculatorControl.PantallaVisible = True
        Me.CalculatorControl.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CalculatorControl.RadioTeclas = 4
        Me.CalculatorControl.SeparacionVerBtn = 0
        Me.CalculatorControl.SeparacionVerPant = 5
        Me.CalculatorControl.SeperacionHorBtn = 0
        Me.CalculatorControl.Size = New System.Drawing.Size(250, 271)
        Me.CalculatorControl.TabIndex = 0
        Me.CalculatorControl.TabStop = False
        Me.CalculatorControl.TamanyoSombraTeclas = 2
        '
        'AmountEditor
        '
        Me.AmountEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountEditor.Location = New System.Drawing.Point(387, 97)
        Me.AmountEditor.MaxLength = 10
        Me.AmountEditor.Name = "FechaFinal"
        Me.AmountEditor.Size = New System.Drawing.Size(100, 22)
        Me.AmountEditor.TabIndex = 68
        '
        'FechaInicial
        '
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(128, 97)
        Me.FechaInicial.MaxLength = 10
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(100, 22)
        Me.FechaInicial.TabIndex = 67
        '
        'AmountButton
        '
        Me.AmountButton.BackColor = System.Drawing.Color.Transparent
        Me.AmountButton.CausesValidation = False
        Me.AmountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountButton.Location = New System.Drawing.Point(493, 97)
        Me.AmountButton.Name = "BuscarFecha2"
        Me.AmountButton.Size = New System.Drawing.Size(45, 22)
        Me.AmountButton.TabIndex = 72
        Me.AmountButton.TabStop = False
        Me.AmountButton.Text = ". . ."
        Me.AmountButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(291, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateButton
        '
        Me.DateButton.BackColor = System.Drawing.Color.Transparent
        Me.DateButton.CausesValidation = False
        Me.DateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateButton.Location = New System.Drawing.Point(234, 97)
        Me.DateButton.Name = "BuscarFecha1"
        Me.DateButton.Size = New System.Drawing.Size(45, 22)
        Me.DateButton.TabIndex = 70
        Me.DateButton.TabStop = False
        Me.DateButton.Text = ". . ."
        Me.DateButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccountEditor
        '
        Me.AccountEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountEditor.Location = New System.Drawing.Point(128, 57)
        Me.AccountEditor.MaxLength = 5
        Me.AccountEditor.Name = "TerminalFinal"
        Me.AccountEditor.Size = New System.Drawing.Size(62, 22)
        Me.AccountEditor.TabIndex = 60
        '
        'NameEditor
        '
        Me.NameEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameEditor.Location = New System.Drawing.Point(128, 18)
        Me.NameEditor.MaxLength = 5
        Me.NameEditor.Name = "TerminalInicial"
        Me.NameEditor.Size = New System.Drawing.Size(62, 22)
        Me.NameEditor.TabIndex = 59
        '
        'AccountButton
        '
        Me.AccountButton.BackColor = System.Drawing.Color.Transparent
        Me.AccountButton.CausesValidation = False
        Me.AccountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountButton.Location = New System.Drawing.Point(194, 57)
        Me.AccountButton.Name = "BuscarTerm2"
        Me.AccountButton.Size = New System.Drawing.Size(45, 22)
        Me.AccountButton.TabIndex = 66
        Me.AccountButton.TabStop = False
        Me.AccountButton.Text = ". . ."
        Me.AccountButton.UseVisualStyleBackColor = True
        '
        'AccountLabelFormat
        '
        Me.AccountLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountLabelFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountLabelFormat.Location = New System.Drawing.Point(245, 57)
        Me.AccountLabelFormat.Name = "DescTerm2"
        Me.AccountLabelFormat.Size = New System.Drawing.Size(293, 22)
        Me.AccountLabelFormat.TabIndex = 65
        Me.AccountLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AccountLabelFormat.Value = Nothing
        Me.AccountLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "Terminal Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NameButton
        '
        Me.NameButton.BackColor = System.Drawing.Color.Transparent
        Me.NameButton.CausesValidation = False
        Me.NameButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameButton.Location = New System.Drawing.Point(194, 18)
        Me.NameButton.Name = "BuscarTerm1"
        Me.NameButton.Size = New System.Drawing.Size(45, 22)
        Me.NameButton.TabIndex = 63
        Me.NameButton.TabStop = False
        Me.NameButton.Text = ". . ."
        Me.NameButton.UseVisualStyleBackColor = True
        '
        'NameLabelFormat
        '
        Me.NameLabelFormat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NameLabelFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabelFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabelFormat.Location = New System.Drawing.Point(245, 18)
        Me.NameLabelFormat.Name = "DescTerm1"
        Me.NameLabelFormat.Size = New System.Drawing.Size(293, 22)
        Me.NameLabelFormat.TabIndex = 62
        Me.NameLabelFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NameLabelFormat.Value = Nothing
        Me.NameLabelFormat.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 22)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Terminal Inicial"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance5
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(445, 17)
        Me.CancelButton.Name = "Historico"
        Me.CancelButton.PressedAppearance = Appearance5
        Me.CancelButton.Size = New System.Drawing.Size(136, 33)
        Me.CancelButton.TabIndex = 98
        Me.CancelButton.Text = "Histórico"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SearchButton
        '
        Me.SearchButton.Appearance = Appearance6
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(252, 17)
        Me.SearchButton.Name = "Ayuda"
        Me.SearchButton.PressedAppearance = Appearance6
        Me.SearchButton.Size = New System.Drawing.Size(136, 33)
        Me.SearchButton.TabIndex = 97
        Me.SearchButton.Text = "Ayuda"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ClearButton
        '
        Me.ClearButton.Appearance = Appearance7
        Me.ClearButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearButton.ConHover = True
        Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ClearButton.Image = Nothing
        Me.ClearButton.Location = New System.Drawing.Point(59, 17)
        Me.ClearButton.Name = "Salir"
        Me.ClearButton.PressedAppearance = Appearance7
        Me.ClearButton.Size = New System.Drawing.Size(136, 33)
        Me.ClearButton.TabIndex = 95
        Me.ClearButton.Text = "Salir"
        Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PrintButton
        '
        Me.PrintButton.Appearance = Appearance8
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(638, 17)
        Me.PrintButton.Name = "Traspasar"
        Me.PrintButton.PressedAppearance = Appearance8
        Me.PrintButton.Size = New System.Drawing.Size(136, 33)
        Me.PrintButton.TabIndex = 96
        Me.PrintButton.Text = "Traspasar"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Guardar
        '
        'FlagCheckJ
        '
        Me.FlagCheckJ.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FlagCheckJ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCheckJ.Location = New System.Drawing.Point(14, 429)
        Me.FlagCheckJ.Name = "OpcAgruparAientos"
        Me.FlagCheckJ.Size = New System.Drawing.Size(776, 23)
        Me.FlagCheckJ.TabIndex = 114
        Me.FlagCheckJ.Text = "Agrupar tickets de barra y mesas en un solo asiento si la serie de facturación es" & _
    " la misma (Asientos Agrupados)"
        Me.FlagCheckJ.UseVisualStyleBackColor = True
        '
        'AccountingExportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 550)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormTraspasoContabilidad"
        Me.ShowInTaskbar = False
        Me.Text = "TRASPASO A CONTAPLUS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.EditorOptionB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditorOptionA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
