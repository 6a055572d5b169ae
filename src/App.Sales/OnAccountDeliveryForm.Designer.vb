<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OnAccountDeliveryForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Repartidores_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Hora")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.DetailGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.RepartidoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepartidoresDataSet = New CapaDatos.DsRepartidores()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.PrintSummaryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SettleButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteEntryButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.OnAccountButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SummaryHeaderLabel = New System.Windows.Forms.Label()
        Me.SummaryGroup = New System.Windows.Forms.GroupBox()
        Me.DifferenceValue = New CapaUtil.TellaNoLabelFormat()
        Me.TicketAmountValue = New CapaUtil.TellaNoLabelFormat()
        Me.TicketCountValue = New CapaUtil.TellaNoLabelFormat()
        Me.DifferenceCaption = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AccountTotalGroup = New System.Windows.Forms.GroupBox()
        Me.AccountTotalLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Calculator = New CapaUtil.zCalculadora()
        Me.MoveUpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MoveDownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RepartidorLabel = New System.Windows.Forms.Label()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepartidoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepartidoresDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.SummaryGroup.SuspendLayout()
        Me.AccountTotalGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(822, 584)
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.DetailGrid)
        Me.GridPanel.Location = New System.Drawing.Point(3, 31)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(423, 312)
        Me.GridPanel.TabIndex = 87
        '
        'DetailGrid
        '
        Me.DetailGrid.DataSource = Me.RepartidoresBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.DetailGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 12.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DetailGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 12.0!
        Me.DetailGrid.DisplayLayout.Override.RowAppearance = Appearance2
        Me.DetailGrid.Location = New System.Drawing.Point(4, 3)
        Me.DetailGrid.Name = "Grid"
        Me.DetailGrid.Size = New System.Drawing.Size(414, 304)
        Me.DetailGrid.TabIndex = 1
        '
        'RepartidoresBindingSource
        '
        Me.RepartidoresBindingSource.DataMember = "Repartidores_Lineas"
        Me.RepartidoresBindingSource.DataSource = Me.RepartidoresDataSet
        '
        'RepartidoresDataSet
        '
        Me.RepartidoresDataSet.DataSetName = "DsRepartidores"
        Me.RepartidoresDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.ButtonPanel)
        Me.MainPanel.Controls.Add(Me.SummaryHeaderLabel)
        Me.MainPanel.Controls.Add(Me.SummaryGroup)
        Me.MainPanel.Controls.Add(Me.AccountTotalGroup)
        Me.MainPanel.Controls.Add(Me.Calculator)
        Me.MainPanel.Controls.Add(Me.MoveUpButton)
        Me.MainPanel.Controls.Add(Me.MoveDownButton)
        Me.MainPanel.Controls.Add(Me.RepartidorLabel)
        Me.MainPanel.Controls.Add(Me.GridPanel)
        Me.MainPanel.Location = New System.Drawing.Point(3, 2)
        Me.MainPanel.Name = "Panel1"
        Me.MainPanel.Size = New System.Drawing.Size(814, 576)
        Me.MainPanel.TabIndex = 88
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ButtonPanel.Controls.Add(Me.PrintSummaryButton)
        Me.ButtonPanel.Controls.Add(Me.SettleButton)
        Me.ButtonPanel.Controls.Add(Me.DeleteEntryButton)
        Me.ButtonPanel.Controls.Add(Me.ExitButton)
        Me.ButtonPanel.Controls.Add(Me.OnAccountButton)
        Me.ButtonPanel.Location = New System.Drawing.Point(483, 349)
        Me.ButtonPanel.Name = "Panel3"
        Me.ButtonPanel.Size = New System.Drawing.Size(322, 213)
        Me.ButtonPanel.TabIndex = 100
        '
        'PrintSummaryButton
        '
        Me.PrintSummaryButton.Appearance = Appearance3
        Me.PrintSummaryButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintSummaryButton.ConHover = True
        Me.PrintSummaryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintSummaryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSummaryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintSummaryButton.Image = Nothing
        Me.PrintSummaryButton.Location = New System.Drawing.Point(62, 11)
        Me.PrintSummaryButton.Name = "Imprimir"
        Me.PrintSummaryButton.PressedAppearance = Appearance3
        Me.PrintSummaryButton.Size = New System.Drawing.Size(199, 31)
        Me.PrintSummaryButton.TabIndex = 119
        Me.PrintSummaryButton.Text = "Imprimir Resumen"
        Me.PrintSummaryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintSummaryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'SettleButton
        '
        Me.SettleButton.Appearance = Appearance4
        Me.SettleButton.BackColor = System.Drawing.Color.Transparent
        Me.SettleButton.ConHover = True
        Me.SettleButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SettleButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettleButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SettleButton.Image = Nothing
        Me.SettleButton.Location = New System.Drawing.Point(62, 51)
        Me.SettleButton.Name = "Liquidar"
        Me.SettleButton.PressedAppearance = Appearance4
        Me.SettleButton.Size = New System.Drawing.Size(199, 31)
        Me.SettleButton.TabIndex = 118
        Me.SettleButton.Text = "Liquidar"
        Me.SettleButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SettleButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'DeleteEntryButton
        '
        Me.DeleteEntryButton.Appearance = Appearance5
        Me.DeleteEntryButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteEntryButton.ConHover = True
        Me.DeleteEntryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteEntryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteEntryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteEntryButton.Image = Nothing
        Me.DeleteEntryButton.Location = New System.Drawing.Point(62, 92)
        Me.DeleteEntryButton.Name = "Borrar"
        Me.DeleteEntryButton.PressedAppearance = Appearance5
        Me.DeleteEntryButton.Size = New System.Drawing.Size(199, 31)
        Me.DeleteEntryButton.TabIndex = 117
        Me.DeleteEntryButton.Text = "Borrar Apunte"
        Me.DeleteEntryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteEntryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance6
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(62, 171)
        Me.ExitButton.Name = "Salir"
        Me.ExitButton.PressedAppearance = Appearance6
        Me.ExitButton.Size = New System.Drawing.Size(199, 31)
        Me.ExitButton.TabIndex = 115
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'OnAccountButton
        '
        Me.OnAccountButton.Appearance = Appearance7
        Me.OnAccountButton.BackColor = System.Drawing.Color.Transparent
        Me.OnAccountButton.ConHover = True
        Me.OnAccountButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.OnAccountButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnAccountButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.OnAccountButton.Image = Nothing
        Me.OnAccountButton.Location = New System.Drawing.Point(62, 131)
        Me.OnAccountButton.Name = "ACuenta"
        Me.OnAccountButton.PressedAppearance = Appearance7
        Me.OnAccountButton.Size = New System.Drawing.Size(199, 31)
        Me.OnAccountButton.TabIndex = 116
        Me.OnAccountButton.Text = "A Cuenta"
        Me.OnAccountButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OnAccountButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ninguno
        '
        'SummaryHeaderLabel
        '
        Me.SummaryHeaderLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SummaryHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SummaryHeaderLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryHeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.SummaryHeaderLabel.Location = New System.Drawing.Point(3, 416)
        Me.SummaryHeaderLabel.Name = "Label5"
        Me.SummaryHeaderLabel.Size = New System.Drawing.Size(423, 23)
        Me.SummaryHeaderLabel.TabIndex = 98
        Me.SummaryHeaderLabel.Text = "RESUMEN LIQUIDACIÓN"
        Me.SummaryHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SummaryGroup
        '
        Me.SummaryGroup.Controls.Add(Me.DifferenceValue)
        Me.SummaryGroup.Controls.Add(Me.TicketAmountValue)
        Me.SummaryGroup.Controls.Add(Me.TicketCountValue)
        Me.SummaryGroup.Controls.Add(Me.DifferenceCaption)
        Me.SummaryGroup.Controls.Add(Me.Label3)
        Me.SummaryGroup.Controls.Add(Me.Label6)
        Me.SummaryGroup.Location = New System.Drawing.Point(3, 442)
        Me.SummaryGroup.Name = "GroupBox3"
        Me.SummaryGroup.Size = New System.Drawing.Size(423, 120)
        Me.SummaryGroup.TabIndex = 97
        Me.SummaryGroup.TabStop = False
        '
        'DifferenceValue
        '
        Me.DifferenceValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DifferenceValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DifferenceValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceValue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DifferenceValue.Location = New System.Drawing.Point(292, 89)
        Me.DifferenceValue.Name = "Diferencia"
        Me.DifferenceValue.Size = New System.Drawing.Size(125, 22)
        Me.DifferenceValue.TabIndex = 103
        Me.DifferenceValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DifferenceValue.Value = Nothing
        Me.DifferenceValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.DifferenceValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TicketAmountValue
        '
        Me.TicketAmountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TicketAmountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TicketAmountValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketAmountValue.Location = New System.Drawing.Point(292, 51)
        Me.TicketAmountValue.Name = "ImpTic"
        Me.TicketAmountValue.Size = New System.Drawing.Size(125, 22)
        Me.TicketAmountValue.TabIndex = 102
        Me.TicketAmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketAmountValue.Value = Nothing
        Me.TicketAmountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TicketAmountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'TicketCountValue
        '
        Me.TicketCountValue.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TicketCountValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TicketCountValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TicketCountValue.Location = New System.Drawing.Point(292, 14)
        Me.TicketCountValue.Name = "NumTic"
        Me.TicketCountValue.Size = New System.Drawing.Size(125, 22)
        Me.TicketCountValue.TabIndex = 101
        Me.TicketCountValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TicketCountValue.Value = Nothing
        Me.TicketCountValue.VerFechaLimite = New Date(CType(0, Long))
        '
        'DifferenceCaption
        '
        Me.DifferenceCaption.AutoSize = True
        Me.DifferenceCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DifferenceCaption.Location = New System.Drawing.Point(5, 91)
        Me.DifferenceCaption.Name = "Label7"
        Me.DifferenceCaption.Size = New System.Drawing.Size(86, 19)
        Me.DifferenceCaption.TabIndex = 100
        Me.DifferenceCaption.Text = "Diferencia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 19)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Importe Tickets"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 19)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "Número Tickets"
        '
        'AccountTotalGroup
        '
        Me.AccountTotalGroup.Controls.Add(Me.AccountTotalLabel)
        Me.AccountTotalGroup.Controls.Add(Me.Label4)
        Me.AccountTotalGroup.Location = New System.Drawing.Point(3, 349)
        Me.AccountTotalGroup.Name = "GroupBox2"
        Me.AccountTotalGroup.Size = New System.Drawing.Size(423, 64)
        Me.AccountTotalGroup.TabIndex = 95
        Me.AccountTotalGroup.TabStop = False
        '
        'AccountTotalLabel
        '
        Me.AccountTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AccountTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountTotalLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountTotalLabel.Location = New System.Drawing.Point(292, 16)
        Me.AccountTotalLabel.Name = "TotalCta"
        Me.AccountTotalLabel.Size = New System.Drawing.Size(125, 22)
        Me.AccountTotalLabel.TabIndex = 98
        Me.AccountTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AccountTotalLabel.Value = Nothing
        Me.AccountTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AccountTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 19)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Total Entregas a Cuenta"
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
        Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
        Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
        Me.Calculator.LabCal = ""
        Me.Calculator.Location = New System.Drawing.Point(483, 31)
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
        Me.Calculator.Size = New System.Drawing.Size(322, 312)
        Me.Calculator.TabIndex = 0
        Me.Calculator.TabStop = False
        Me.Calculator.TamanyoSombraTeclas = 2
        '
        'MoveUpButton
        '
        Me.MoveUpButton.Appearance = Appearance8
        Me.MoveUpButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveUpButton.ConHover = True
        Me.MoveUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MoveUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.MoveUpButton.Image = Nothing
        Me.MoveUpButton.Location = New System.Drawing.Point(432, 31)
        Me.MoveUpButton.Name = "Subir"
        Me.MoveUpButton.PressedAppearance = Appearance8
        Me.MoveUpButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveUpButton.TabIndex = 90
        Me.MoveUpButton.Text = Nothing
        Me.MoveUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveUpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'MoveDownButton
        '
        Me.MoveDownButton.Appearance = Appearance9
        Me.MoveDownButton.BackColor = System.Drawing.Color.Transparent
        Me.MoveDownButton.ConHover = True
        Me.MoveDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MoveDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Solido
        Me.MoveDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.MoveDownButton.Image = Nothing
        Me.MoveDownButton.Location = New System.Drawing.Point(432, 302)
        Me.MoveDownButton.Name = "Bajar"
        Me.MoveDownButton.PressedAppearance = Appearance9
        Me.MoveDownButton.Size = New System.Drawing.Size(45, 41)
        Me.MoveDownButton.TabIndex = 91
        Me.MoveDownButton.Text = Nothing
        Me.MoveDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoveDownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'RepartidorLabel
        '
        Me.RepartidorLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepartidorLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RepartidorLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepartidorLabel.ForeColor = System.Drawing.Color.Black
        Me.RepartidorLabel.Location = New System.Drawing.Point(3, 5)
        Me.RepartidorLabel.Name = "LblRep"
        Me.RepartidorLabel.Size = New System.Drawing.Size(802, 23)
        Me.RepartidorLabel.TabIndex = 89
        Me.RepartidorLabel.Text = "REPARTIDOR : 12 PEDRO RUIZ MARTIN"
        Me.RepartidorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OnAccountDeliveryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 584)
        Me.Name = "FormTpvEntregasACtaRepartidor"
        Me.ShowInTaskbar = False
        Me.Text = "ENTREGAS A CUENTA"
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepartidoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepartidoresDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.ButtonPanel.ResumeLayout(False)
        Me.SummaryGroup.ResumeLayout(False)
        Me.SummaryGroup.PerformLayout()
        Me.AccountTotalGroup.ResumeLayout(False)
        Me.AccountTotalGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents RepartidorLabel As System.Windows.Forms.Label
    Friend WithEvents MoveUpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MoveDownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Calculator As CapaUtil.zCalculadora
    Friend WithEvents SummaryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AccountTotalGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AccountTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SummaryHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents DifferenceCaption As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DifferenceValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TicketAmountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TicketCountValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RepartidoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepartidoresDataSet As CapaDatos.DsRepartidores
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents SettleButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteEntryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents OnAccountButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintSummaryButton As CapaUtil.TellaNoBotonSinFoco
End Class
