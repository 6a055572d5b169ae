<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResumenSaldosForm

    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResumenSaldosForm))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        ContentPanel = New System.Windows.Forms.Panel()
        BarPendingCount = New System.Windows.Forms.Label()
        SpareIconBox = New System.Windows.Forms.PictureBox()
        BarPendingAmount = New System.Windows.Forms.Label()
        BarPendingCovers = New System.Windows.Forms.Label()
        BarPendingCaption = New System.Windows.Forms.Label()
        BarInvoicedCount = New System.Windows.Forms.Label()
        BarInvoicedAmount = New System.Windows.Forms.Label()
        BarInvoicedCovers = New System.Windows.Forms.Label()
        BarInvoicedCaption = New System.Windows.Forms.Label()
        Salones = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        ShiftOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        TerminalOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        TotalTablesLabel = New System.Windows.Forms.Label()
        TotalAmountLabel = New System.Windows.Forms.Label()
        TotalCoversLabel = New System.Windows.Forms.Label()
        TotalCaptionLabel = New System.Windows.Forms.Label()
        PendingTablesCount = New System.Windows.Forms.Label()
        InvoicedTablesCount = New System.Windows.Forms.Label()
        PendingAmount = New System.Windows.Forms.Label()
        InvoicedAmount = New System.Windows.Forms.Label()
        PendingCovers = New System.Windows.Forms.Label()
        InvoicedCovers = New System.Windows.Forms.Label()
        TableCountHeader = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CoversHeader = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        PanelPie.SuspendLayout()
        PanelPpal.SuspendLayout()
        ContentPanel.SuspendLayout()
        CType(SpareIconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Salones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ShiftOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TerminalOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'PanelPie
        '
        PanelPie.Controls.Add(ExitButton)
        PanelPie.Location = New System.Drawing.Point(0, 394)
        PanelPie.Size = New System.Drawing.Size(988, 69)
        '
        'PanelPpal
        '
        PanelPpal.Controls.Add(ContentPanel)
        PanelPpal.Size = New System.Drawing.Size(988, 463)
        PanelPpal.Controls.SetChildIndex(ContentPanel, 0)
        PanelPpal.Controls.SetChildIndex(PanelPie, 0)
        '
        'Salir
        '
        ExitButton.Appearance = Appearance1
        ExitButton.BackColor = System.Drawing.Color.Transparent
        ExitButton.ConHover = True
        ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        ExitButton.Image = Nothing
        ExitButton.Location = New System.Drawing.Point(424, 15)
        ExitButton.Name = "Salir"
        ExitButton.PressedAppearance = Appearance1
        ExitButton.Size = New System.Drawing.Size(136, 37)
        ExitButton.TabIndex = 26
        ExitButton.Text = "Salir"
        ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Panel1
        '
        ContentPanel.BackColor = System.Drawing.Color.White
        ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ContentPanel.Controls.Add(BarPendingCount)
        ContentPanel.Controls.Add(SpareIconBox)
        ContentPanel.Controls.Add(BarPendingAmount)
        ContentPanel.Controls.Add(BarPendingCovers)
        ContentPanel.Controls.Add(BarPendingCaption)
        ContentPanel.Controls.Add(BarInvoicedCount)
        ContentPanel.Controls.Add(BarInvoicedAmount)
        ContentPanel.Controls.Add(BarInvoicedCovers)
        ContentPanel.Controls.Add(BarInvoicedCaption)
        ContentPanel.Controls.Add(Salones)
        ContentPanel.Controls.Add(ShiftOptions)
        ContentPanel.Controls.Add(TerminalOptions)
        ContentPanel.Controls.Add(TotalTablesLabel)
        ContentPanel.Controls.Add(TotalAmountLabel)
        ContentPanel.Controls.Add(TotalCoversLabel)
        ContentPanel.Controls.Add(TotalCaptionLabel)
        ContentPanel.Controls.Add(PendingTablesCount)
        ContentPanel.Controls.Add(InvoicedTablesCount)
        ContentPanel.Controls.Add(PendingAmount)
        ContentPanel.Controls.Add(InvoicedAmount)
        ContentPanel.Controls.Add(PendingCovers)
        ContentPanel.Controls.Add(InvoicedCovers)
        ContentPanel.Controls.Add(TableCountHeader)
        ContentPanel.Controls.Add(Label6)
        ContentPanel.Controls.Add(CoversHeader)
        ContentPanel.Controls.Add(Label4)
        ContentPanel.Controls.Add(Label2)
        ContentPanel.Location = New System.Drawing.Point(6, 6)
        ContentPanel.Name = "Panel1"
        ContentPanel.Size = New System.Drawing.Size(976, 380)
        ContentPanel.TabIndex = 27
        '
        'Mesas5
        '
        BarPendingCount.BackColor = System.Drawing.Color.WhiteSmoke
        BarPendingCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarPendingCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarPendingCount.Location = New System.Drawing.Point(746, 182)
        BarPendingCount.Name = "Mesas5"
        BarPendingCount.Size = New System.Drawing.Size(170, 24)
        BarPendingCount.TabIndex = 121
        BarPendingCount.Text = "4"
        BarPendingCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        SpareIconBox.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        SpareIconBox.Location = New System.Drawing.Point(5, 141)
        SpareIconBox.Name = "PictureBox1"
        SpareIconBox.Size = New System.Drawing.Size(27, 27)
        SpareIconBox.TabIndex = 113
        SpareIconBox.TabStop = False
        SpareIconBox.Visible = False
        '
        'Importe5
        '
        BarPendingAmount.BackColor = System.Drawing.Color.WhiteSmoke
        BarPendingAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarPendingAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarPendingAmount.Location = New System.Drawing.Point(570, 182)
        BarPendingAmount.Name = "Importe5"
        BarPendingAmount.Size = New System.Drawing.Size(170, 24)
        BarPendingAmount.TabIndex = 120
        BarPendingAmount.Text = "15,25"
        BarPendingAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Comensales5
        '
        BarPendingCovers.BackColor = System.Drawing.Color.WhiteSmoke
        BarPendingCovers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarPendingCovers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarPendingCovers.Location = New System.Drawing.Point(394, 182)
        BarPendingCovers.Name = "Comensales5"
        BarPendingCovers.Size = New System.Drawing.Size(170, 24)
        BarPendingCovers.TabIndex = 119
        BarPendingCovers.Text = "2"
        BarPendingCovers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        BarPendingCaption.BackColor = System.Drawing.Color.Gainsboro
        BarPendingCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarPendingCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarPendingCaption.ForeColor = System.Drawing.Color.Black
        BarPendingCaption.Location = New System.Drawing.Point(59, 182)
        BarPendingCaption.Name = "Label15"
        BarPendingCaption.Size = New System.Drawing.Size(317, 24)
        BarPendingCaption.TabIndex = 118
        BarPendingCaption.Text = "COMANDAS BARRA PENDIENTES DE FACTURAR"
        BarPendingCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mesas4
        '
        BarInvoicedCount.BackColor = System.Drawing.Color.WhiteSmoke
        BarInvoicedCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarInvoicedCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarInvoicedCount.Location = New System.Drawing.Point(746, 143)
        BarInvoicedCount.Name = "Mesas4"
        BarInvoicedCount.Size = New System.Drawing.Size(170, 24)
        BarInvoicedCount.TabIndex = 117
        BarInvoicedCount.Text = "4"
        BarInvoicedCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Importe4
        '
        BarInvoicedAmount.BackColor = System.Drawing.Color.WhiteSmoke
        BarInvoicedAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarInvoicedAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarInvoicedAmount.Location = New System.Drawing.Point(570, 143)
        BarInvoicedAmount.Name = "Importe4"
        BarInvoicedAmount.Size = New System.Drawing.Size(170, 24)
        BarInvoicedAmount.TabIndex = 116
        BarInvoicedAmount.Text = "15,25"
        BarInvoicedAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Comensales4
        '
        BarInvoicedCovers.BackColor = System.Drawing.Color.WhiteSmoke
        BarInvoicedCovers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarInvoicedCovers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarInvoicedCovers.Location = New System.Drawing.Point(394, 143)
        BarInvoicedCovers.Name = "Comensales4"
        BarInvoicedCovers.Size = New System.Drawing.Size(170, 24)
        BarInvoicedCovers.TabIndex = 115
        BarInvoicedCovers.Text = "2"
        BarInvoicedCovers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        BarInvoicedCaption.BackColor = System.Drawing.Color.Gainsboro
        BarInvoicedCaption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BarInvoicedCaption.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BarInvoicedCaption.ForeColor = System.Drawing.Color.Black
        BarInvoicedCaption.Location = New System.Drawing.Point(59, 143)
        BarInvoicedCaption.Name = "Label11"
        BarInvoicedCaption.Size = New System.Drawing.Size(317, 24)
        BarInvoicedCaption.TabIndex = 114
        BarInvoicedCaption.Text = "COMANDAS BARRA FACTURADAS"
        BarInvoicedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Salones
        '
        Appearance2.BackColor = System.Drawing.Color.LightGray
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.FontData.StrikeoutAsString = "False"
        Appearance2.ForeColor = System.Drawing.Color.Black
        Salones.Appearance = Appearance2
        Salones.BackColor = System.Drawing.Color.LightGray
        Salones.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance9.FontData.SizeInPoints = 12.0!
        Salones.ItemAppearance = Appearance9
        Salones.ItemOrigin = New System.Drawing.Point(10, 3)
        Appearance8.FontData.SizeInPoints = 15.0!
        ValueListItem5.Appearance = Appearance8
        ValueListItem5.DataValue = 1
        ValueListItem5.DisplayText = "TODOS LOS SALONES"
        Appearance3.FontData.SizeInPoints = 15.0!
        ValueListItem6.Appearance = Appearance3
        ValueListItem6.DataValue = 2
        ValueListItem6.DisplayText = "SALÓN ACTIVO"
        Salones.Items.Add(ValueListItem5)
        Salones.Items.Add(ValueListItem6)
        Salones.ItemSpacingVertical = 5
        Salones.Location = New System.Drawing.Point(640, 298)
        Salones.Name = "Salones"
        Salones.Size = New System.Drawing.Size(291, 66)
        Salones.TabIndex = 106
        Salones.TextIndentation = 10
        '
        'Turno
        '
        Appearance4.BackColor = System.Drawing.Color.LightGray
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 10.0!
        Appearance4.FontData.StrikeoutAsString = "False"
        Appearance4.ForeColor = System.Drawing.Color.Black
        ShiftOptions.Appearance = Appearance4
        ShiftOptions.BackColor = System.Drawing.Color.LightGray
        ShiftOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.FontData.SizeInPoints = 12.0!
        ShiftOptions.ItemAppearance = Appearance5
        ShiftOptions.ItemOrigin = New System.Drawing.Point(10, 3)
        Appearance6.FontData.SizeInPoints = 15.0!
        ValueListItem7.Appearance = Appearance6
        ValueListItem7.DataValue = 1
        ValueListItem7.DisplayText = "TODOS LOS TURNOS"
        Appearance7.FontData.SizeInPoints = 15.0!
        ValueListItem8.Appearance = Appearance7
        ValueListItem8.DataValue = 2
        ValueListItem8.DisplayText = "TURNO ACTIVO"
        ShiftOptions.Items.Add(ValueListItem7)
        ShiftOptions.Items.Add(ValueListItem8)
        ShiftOptions.ItemSpacingVertical = 5
        ShiftOptions.Location = New System.Drawing.Point(368, 298)
        ShiftOptions.Name = "Turno"
        ShiftOptions.Size = New System.Drawing.Size(266, 66)
        ShiftOptions.TabIndex = 104
        ShiftOptions.TextIndentation = 10
        '
        'Terminal
        '
        Appearance10.BackColor = System.Drawing.Color.LightGray
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 10.0!
        Appearance10.FontData.StrikeoutAsString = "False"
        Appearance10.ForeColor = System.Drawing.Color.Black
        TerminalOptions.Appearance = Appearance10
        TerminalOptions.BackColor = System.Drawing.Color.LightGray
        TerminalOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 12.0!
        TerminalOptions.ItemAppearance = Appearance11
        TerminalOptions.ItemOrigin = New System.Drawing.Point(10, 3)
        Appearance12.FontData.SizeInPoints = 15.0!
        ValueListItem1.Appearance = Appearance12
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "TODOS LOS TERMINALES"
        Appearance13.FontData.SizeInPoints = 15.0!
        ValueListItem2.Appearance = Appearance13
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "TERMINAL ACTIVO"
        TerminalOptions.Items.Add(ValueListItem1)
        TerminalOptions.Items.Add(ValueListItem2)
        TerminalOptions.ItemSpacingVertical = 5
        TerminalOptions.Location = New System.Drawing.Point(43, 298)
        TerminalOptions.Name = "Terminal"
        TerminalOptions.Size = New System.Drawing.Size(319, 66)
        TerminalOptions.TabIndex = 103
        TerminalOptions.TextIndentation = 10
        '
        'TotalMesas
        '
        TotalTablesLabel.BackColor = System.Drawing.Color.Gainsboro
        TotalTablesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TotalTablesLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TotalTablesLabel.Location = New System.Drawing.Point(746, 246)
        TotalTablesLabel.Name = "TotalMesas"
        TotalTablesLabel.Size = New System.Drawing.Size(170, 24)
        TotalTablesLabel.TabIndex = 18
        TotalTablesLabel.Text = "24"
        TotalTablesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalImporte
        '
        TotalAmountLabel.BackColor = System.Drawing.Color.Gainsboro
        TotalAmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TotalAmountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TotalAmountLabel.Location = New System.Drawing.Point(570, 246)
        TotalAmountLabel.Name = "TotalImporte"
        TotalAmountLabel.Size = New System.Drawing.Size(170, 24)
        TotalAmountLabel.TabIndex = 17
        TotalAmountLabel.Text = "1945,45"
        TotalAmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalComensales
        '
        TotalCoversLabel.BackColor = System.Drawing.Color.Gainsboro
        TotalCoversLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TotalCoversLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TotalCoversLabel.Location = New System.Drawing.Point(394, 246)
        TotalCoversLabel.Name = "TotalComensales"
        TotalCoversLabel.Size = New System.Drawing.Size(170, 24)
        TotalCoversLabel.TabIndex = 16
        TotalCoversLabel.Text = "40"
        TotalCoversLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        TotalCaptionLabel.BackColor = System.Drawing.Color.Gainsboro
        TotalCaptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TotalCaptionLabel.ForeColor = System.Drawing.Color.Black
        TotalCaptionLabel.Location = New System.Drawing.Point(59, 246)
        TotalCaptionLabel.Name = "Label17"
        TotalCaptionLabel.Size = New System.Drawing.Size(317, 24)
        TotalCaptionLabel.TabIndex = 15
        TotalCaptionLabel.Text = "TOTAL"
        TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Mesas3
        '
        PendingTablesCount.BackColor = System.Drawing.Color.WhiteSmoke
        PendingTablesCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PendingTablesCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PendingTablesCount.Location = New System.Drawing.Point(746, 104)
        PendingTablesCount.Name = "Mesas3"
        PendingTablesCount.Size = New System.Drawing.Size(170, 24)
        PendingTablesCount.TabIndex = 14
        PendingTablesCount.Text = "4"
        PendingTablesCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mesas1
        '
        InvoicedTablesCount.BackColor = System.Drawing.Color.WhiteSmoke
        InvoicedTablesCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InvoicedTablesCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoicedTablesCount.Location = New System.Drawing.Point(746, 65)
        InvoicedTablesCount.Name = "Mesas1"
        InvoicedTablesCount.Size = New System.Drawing.Size(170, 24)
        InvoicedTablesCount.TabIndex = 12
        InvoicedTablesCount.Text = "10"
        InvoicedTablesCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Importe3
        '
        PendingAmount.BackColor = System.Drawing.Color.WhiteSmoke
        PendingAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PendingAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PendingAmount.Location = New System.Drawing.Point(570, 104)
        PendingAmount.Name = "Importe3"
        PendingAmount.Size = New System.Drawing.Size(170, 24)
        PendingAmount.TabIndex = 11
        PendingAmount.Text = "15,25"
        PendingAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Importe1
        '
        InvoicedAmount.BackColor = System.Drawing.Color.WhiteSmoke
        InvoicedAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InvoicedAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoicedAmount.Location = New System.Drawing.Point(570, 65)
        InvoicedAmount.Name = "Importe1"
        InvoicedAmount.Size = New System.Drawing.Size(170, 24)
        InvoicedAmount.TabIndex = 9
        InvoicedAmount.Text = "1523,36"
        InvoicedAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Comensales3
        '
        PendingCovers.BackColor = System.Drawing.Color.WhiteSmoke
        PendingCovers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PendingCovers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PendingCovers.Location = New System.Drawing.Point(394, 104)
        PendingCovers.Name = "Comensales3"
        PendingCovers.Size = New System.Drawing.Size(170, 24)
        PendingCovers.TabIndex = 8
        PendingCovers.Text = "2"
        PendingCovers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Comensales1
        '
        InvoicedCovers.BackColor = System.Drawing.Color.WhiteSmoke
        InvoicedCovers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InvoicedCovers.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoicedCovers.Location = New System.Drawing.Point(394, 65)
        InvoicedCovers.Name = "Comensales1"
        InvoicedCovers.Size = New System.Drawing.Size(170, 24)
        InvoicedCovers.TabIndex = 6
        InvoicedCovers.Text = "25"
        InvoicedCovers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        TableCountHeader.BackColor = System.Drawing.Color.Gainsboro
        TableCountHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TableCountHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TableCountHeader.Location = New System.Drawing.Point(746, 20)
        TableCountHeader.Name = "Label7"
        TableCountHeader.Size = New System.Drawing.Size(170, 24)
        TableCountHeader.TabIndex = 5
        TableCountHeader.Text = "Nº DE MESAS/OPER."
        TableCountHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.Gainsboro
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(570, 20)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(170, 24)
        Label6.TabIndex = 4
        Label6.Text = "IMPORTES"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        CoversHeader.BackColor = System.Drawing.Color.Gainsboro
        CoversHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        CoversHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoversHeader.Location = New System.Drawing.Point(394, 20)
        CoversHeader.Name = "Label5"
        CoversHeader.Size = New System.Drawing.Size(170, 24)
        CoversHeader.TabIndex = 3
        CoversHeader.Text = "COMENSALES"
        CoversHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Gainsboro
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(59, 104)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(317, 24)
        Label4.TabIndex = 2
        Label4.Text = "MESAS PENDIENTES DE FACTURAR"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Gainsboro
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(59, 65)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(317, 24)
        Label2.TabIndex = 0
        Label2.Text = "MESAS FACTURADAS"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormResumenSaldos
        '
        AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(988, 463)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Name = "FormResumenSaldos"
        Text = "RESUMEN SALDOS Y COMENSALES"
        PanelPie.ResumeLayout(False)
        PanelPpal.ResumeLayout(False)
        ContentPanel.ResumeLayout(False)
        CType(SpareIconBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Salones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ShiftOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TerminalOptions, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TableCountHeader As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CoversHeader As System.Windows.Forms.Label
    Friend WithEvents TotalTablesLabel As System.Windows.Forms.Label
    Friend WithEvents TotalAmountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCoversLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PendingTablesCount As System.Windows.Forms.Label
    Friend WithEvents SpareTableLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicedTablesCount As System.Windows.Forms.Label
    Friend WithEvents PendingAmount As System.Windows.Forms.Label
    Friend WithEvents SpareAmountLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicedAmount As System.Windows.Forms.Label
    Friend WithEvents PendingCovers As System.Windows.Forms.Label
    Friend WithEvents SpareCoversLabel As System.Windows.Forms.Label
    Friend WithEvents InvoicedCovers As System.Windows.Forms.Label
    Friend WithEvents ShiftOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TerminalOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Salones As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents SpareIconBox As System.Windows.Forms.PictureBox
    Friend WithEvents BarPendingCount As System.Windows.Forms.Label
    Friend WithEvents BarPendingAmount As System.Windows.Forms.Label
    Friend WithEvents BarPendingCovers As System.Windows.Forms.Label
    Friend WithEvents BarPendingCaption As System.Windows.Forms.Label
    Friend WithEvents BarInvoicedCount As System.Windows.Forms.Label
    Friend WithEvents BarInvoicedAmount As System.Windows.Forms.Label
    Friend WithEvents BarInvoicedCovers As System.Windows.Forms.Label
    Friend WithEvents BarInvoicedCaption As System.Windows.Forms.Label

End Class
