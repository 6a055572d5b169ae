<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CurrencyBreakdownForm
  Inherits CapaUtil.FormBaseVisual

  Private components As System.ComponentModel.IContainer

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.AmountPanel = New System.Windows.Forms.Panel()
    Me.Amount18Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units18Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount17Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units17Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount16Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units16Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount15Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units15Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount14Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units14Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount13Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units13Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount12Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units12Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount11Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units11Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount10Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units10Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount9Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units9Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount8Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units8Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount7Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units7Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount6Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units6Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount5Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units5Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount4Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units4Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount3Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units3Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount2Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units2Value = New CapaUtil.TellaNoLabelFormat()
    Me.Amount1Value = New CapaUtil.TellaNoLabelFormat()
    Me.Units1Value = New CapaUtil.TellaNoLabelFormat()
    Me.Description18Label = New System.Windows.Forms.Label()
    Me.Description9Label = New System.Windows.Forms.Label()
    Me.Description17Label = New System.Windows.Forms.Label()
    Me.Description8Label = New System.Windows.Forms.Label()
    Me.Description16Label = New System.Windows.Forms.Label()
    Me.Description7Label = New System.Windows.Forms.Label()
    Me.Description15Label = New System.Windows.Forms.Label()
    Me.Description6Label = New System.Windows.Forms.Label()
    Me.Description14Label = New System.Windows.Forms.Label()
    Me.Description5Label = New System.Windows.Forms.Label()
    Me.Description13Label = New System.Windows.Forms.Label()
    Me.Description4Label = New System.Windows.Forms.Label()
    Me.Description12Label = New System.Windows.Forms.Label()
    Me.Description3Label = New System.Windows.Forms.Label()
    Me.Description11Label = New System.Windows.Forms.Label()
    Me.Description2Label = New System.Windows.Forms.Label()
    Me.RightAmountHeaderLabel = New System.Windows.Forms.Label()
    Me.RightUnitsHeaderLabel = New System.Windows.Forms.Label()
    Me.LeftAmountHeaderLabel = New System.Windows.Forms.Label()
    Me.LeftUnitsHeaderLabel = New System.Windows.Forms.Label()
    Me.Description10Label = New System.Windows.Forms.Label()
    Me.Description1Label = New System.Windows.Forms.Label()
    Me.ButtonPanel = New System.Windows.Forms.Panel()
    Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.ClearButton = New CapaUtil.TellaNoBotonSinFoco()
    Me.TotalPanel = New System.Windows.Forms.Panel()
    Me.TotalAmountValue = New CapaUtil.TellaNoLabelFormat()
    Me.TotalDesgloseCaption = New System.Windows.Forms.Label()
    Me.Calculator = New CapaUtil.zCalculadora()
    Me.PanelPpal.SuspendLayout()
    Me.AmountPanel.SuspendLayout()
    Me.ButtonPanel.SuspendLayout()
    Me.TotalPanel.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.TotalPanel)
    Me.PanelPpal.Controls.Add(Me.ButtonPanel)
    Me.PanelPpal.Controls.Add(Me.Calculator)
    Me.PanelPpal.Controls.Add(Me.AmountPanel)
    Me.PanelPpal.Size = New System.Drawing.Size(635, 552)
    '
    'AmountPanel
    '
    Me.AmountPanel.BackColor = System.Drawing.Color.White
    Me.AmountPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.AmountPanel.Controls.Add(Me.Amount18Value)
    Me.AmountPanel.Controls.Add(Me.Units18Value)
    Me.AmountPanel.Controls.Add(Me.Amount17Value)
    Me.AmountPanel.Controls.Add(Me.Units17Value)
    Me.AmountPanel.Controls.Add(Me.Amount16Value)
    Me.AmountPanel.Controls.Add(Me.Units16Value)
    Me.AmountPanel.Controls.Add(Me.Amount15Value)
    Me.AmountPanel.Controls.Add(Me.Units15Value)
    Me.AmountPanel.Controls.Add(Me.Amount14Value)
    Me.AmountPanel.Controls.Add(Me.Units14Value)
    Me.AmountPanel.Controls.Add(Me.Amount13Value)
    Me.AmountPanel.Controls.Add(Me.Units13Value)
    Me.AmountPanel.Controls.Add(Me.Amount12Value)
    Me.AmountPanel.Controls.Add(Me.Units12Value)
    Me.AmountPanel.Controls.Add(Me.Amount11Value)
    Me.AmountPanel.Controls.Add(Me.Units11Value)
    Me.AmountPanel.Controls.Add(Me.Amount10Value)
    Me.AmountPanel.Controls.Add(Me.Units10Value)
    Me.AmountPanel.Controls.Add(Me.Amount9Value)
    Me.AmountPanel.Controls.Add(Me.Units9Value)
    Me.AmountPanel.Controls.Add(Me.Amount8Value)
    Me.AmountPanel.Controls.Add(Me.Units8Value)
    Me.AmountPanel.Controls.Add(Me.Amount7Value)
    Me.AmountPanel.Controls.Add(Me.Units7Value)
    Me.AmountPanel.Controls.Add(Me.Amount6Value)
    Me.AmountPanel.Controls.Add(Me.Units6Value)
    Me.AmountPanel.Controls.Add(Me.Amount5Value)
    Me.AmountPanel.Controls.Add(Me.Units5Value)
    Me.AmountPanel.Controls.Add(Me.Amount4Value)
    Me.AmountPanel.Controls.Add(Me.Units4Value)
    Me.AmountPanel.Controls.Add(Me.Amount3Value)
    Me.AmountPanel.Controls.Add(Me.Units3Value)
    Me.AmountPanel.Controls.Add(Me.Amount2Value)
    Me.AmountPanel.Controls.Add(Me.Units2Value)
    Me.AmountPanel.Controls.Add(Me.Amount1Value)
    Me.AmountPanel.Controls.Add(Me.Units1Value)
    Me.AmountPanel.Controls.Add(Me.Description18Label)
    Me.AmountPanel.Controls.Add(Me.Description9Label)
    Me.AmountPanel.Controls.Add(Me.Description17Label)
    Me.AmountPanel.Controls.Add(Me.Description8Label)
    Me.AmountPanel.Controls.Add(Me.Description16Label)
    Me.AmountPanel.Controls.Add(Me.Description7Label)
    Me.AmountPanel.Controls.Add(Me.Description15Label)
    Me.AmountPanel.Controls.Add(Me.Description6Label)
    Me.AmountPanel.Controls.Add(Me.Description14Label)
    Me.AmountPanel.Controls.Add(Me.Description5Label)
    Me.AmountPanel.Controls.Add(Me.Description13Label)
    Me.AmountPanel.Controls.Add(Me.Description4Label)
    Me.AmountPanel.Controls.Add(Me.Description12Label)
    Me.AmountPanel.Controls.Add(Me.Description3Label)
    Me.AmountPanel.Controls.Add(Me.Description11Label)
    Me.AmountPanel.Controls.Add(Me.Description2Label)
    Me.AmountPanel.Controls.Add(Me.RightAmountHeaderLabel)
    Me.AmountPanel.Controls.Add(Me.RightUnitsHeaderLabel)
    Me.AmountPanel.Controls.Add(Me.LeftAmountHeaderLabel)
    Me.AmountPanel.Controls.Add(Me.LeftUnitsHeaderLabel)
    Me.AmountPanel.Controls.Add(Me.Description10Label)
    Me.AmountPanel.Controls.Add(Me.Description1Label)
    Me.AmountPanel.Location = New System.Drawing.Point(6, 6)
    Me.AmountPanel.Name = "Panel1"
    Me.AmountPanel.Size = New System.Drawing.Size(623, 294)
    Me.AmountPanel.TabIndex = 40
    '
    'Amount18Value
    '
    Me.Amount18Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount18Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount18Value.Location = New System.Drawing.Point(528, 257)
    Me.Amount18Value.Name = "Impor18"
    Me.Amount18Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount18Value.TabIndex = 100
    Me.Amount18Value.Tag = "18"
    Me.Amount18Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount18Value.Value = Nothing
    Me.Amount18Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount18Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units18Value
    '
    Me.Units18Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units18Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units18Value.Location = New System.Drawing.Point(477, 257)
    Me.Units18Value.Name = "Unid18"
    Me.Units18Value.Size = New System.Drawing.Size(45, 22)
    Me.Units18Value.TabIndex = 99
    Me.Units18Value.Tag = "18"
    Me.Units18Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units18Value.Value = Nothing
    Me.Units18Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount17Value
    '
    Me.Amount17Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount17Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount17Value.Location = New System.Drawing.Point(528, 228)
    Me.Amount17Value.Name = "Impor17"
    Me.Amount17Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount17Value.TabIndex = 98
    Me.Amount17Value.Tag = "17"
    Me.Amount17Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount17Value.Value = Nothing
    Me.Amount17Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount17Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units17Value
    '
    Me.Units17Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units17Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units17Value.Location = New System.Drawing.Point(477, 228)
    Me.Units17Value.Name = "Unid17"
    Me.Units17Value.Size = New System.Drawing.Size(45, 22)
    Me.Units17Value.TabIndex = 97
    Me.Units17Value.Tag = "17"
    Me.Units17Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units17Value.Value = Nothing
    Me.Units17Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount16Value
    '
    Me.Amount16Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount16Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount16Value.Location = New System.Drawing.Point(528, 199)
    Me.Amount16Value.Name = "Impor16"
    Me.Amount16Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount16Value.TabIndex = 96
    Me.Amount16Value.Tag = "16"
    Me.Amount16Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount16Value.Value = Nothing
    Me.Amount16Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount16Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units16Value
    '
    Me.Units16Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units16Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units16Value.Location = New System.Drawing.Point(477, 199)
    Me.Units16Value.Name = "Unid16"
    Me.Units16Value.Size = New System.Drawing.Size(45, 22)
    Me.Units16Value.TabIndex = 95
    Me.Units16Value.Tag = "16"
    Me.Units16Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units16Value.Value = Nothing
    Me.Units16Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount15Value
    '
    Me.Amount15Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount15Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount15Value.Location = New System.Drawing.Point(528, 171)
    Me.Amount15Value.Name = "Impor15"
    Me.Amount15Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount15Value.TabIndex = 94
    Me.Amount15Value.Tag = "15"
    Me.Amount15Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount15Value.Value = Nothing
    Me.Amount15Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount15Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units15Value
    '
    Me.Units15Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units15Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units15Value.Location = New System.Drawing.Point(477, 171)
    Me.Units15Value.Name = "Unid15"
    Me.Units15Value.Size = New System.Drawing.Size(45, 22)
    Me.Units15Value.TabIndex = 93
    Me.Units15Value.Tag = "15"
    Me.Units15Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units15Value.Value = Nothing
    Me.Units15Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount14Value
    '
    Me.Amount14Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount14Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount14Value.Location = New System.Drawing.Point(528, 143)
    Me.Amount14Value.Name = "Impor14"
    Me.Amount14Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount14Value.TabIndex = 92
    Me.Amount14Value.Tag = "14"
    Me.Amount14Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount14Value.Value = Nothing
    Me.Amount14Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount14Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units14Value
    '
    Me.Units14Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units14Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units14Value.Location = New System.Drawing.Point(477, 143)
    Me.Units14Value.Name = "Unid14"
    Me.Units14Value.Size = New System.Drawing.Size(45, 22)
    Me.Units14Value.TabIndex = 91
    Me.Units14Value.Tag = "14"
    Me.Units14Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units14Value.Value = Nothing
    Me.Units14Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount13Value
    '
    Me.Amount13Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount13Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount13Value.Location = New System.Drawing.Point(528, 114)
    Me.Amount13Value.Name = "Impor13"
    Me.Amount13Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount13Value.TabIndex = 90
    Me.Amount13Value.Tag = "13"
    Me.Amount13Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount13Value.Value = Nothing
    Me.Amount13Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount13Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units13Value
    '
    Me.Units13Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units13Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units13Value.Location = New System.Drawing.Point(477, 114)
    Me.Units13Value.Name = "Unid13"
    Me.Units13Value.Size = New System.Drawing.Size(45, 22)
    Me.Units13Value.TabIndex = 89
    Me.Units13Value.Tag = "13"
    Me.Units13Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units13Value.Value = Nothing
    Me.Units13Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount12Value
    '
    Me.Amount12Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount12Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount12Value.Location = New System.Drawing.Point(528, 86)
    Me.Amount12Value.Name = "Impor12"
    Me.Amount12Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount12Value.TabIndex = 88
    Me.Amount12Value.Tag = "12"
    Me.Amount12Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount12Value.Value = Nothing
    Me.Amount12Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount12Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units12Value
    '
    Me.Units12Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units12Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units12Value.Location = New System.Drawing.Point(477, 86)
    Me.Units12Value.Name = "Unid12"
    Me.Units12Value.Size = New System.Drawing.Size(45, 22)
    Me.Units12Value.TabIndex = 87
    Me.Units12Value.Tag = "12"
    Me.Units12Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units12Value.Value = Nothing
    Me.Units12Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount11Value
    '
    Me.Amount11Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount11Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount11Value.Location = New System.Drawing.Point(528, 57)
    Me.Amount11Value.Name = "Impor11"
    Me.Amount11Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount11Value.TabIndex = 86
    Me.Amount11Value.Tag = "11"
    Me.Amount11Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount11Value.Value = Nothing
    Me.Amount11Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount11Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units11Value
    '
    Me.Units11Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units11Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units11Value.Location = New System.Drawing.Point(477, 57)
    Me.Units11Value.Name = "Unid11"
    Me.Units11Value.Size = New System.Drawing.Size(45, 22)
    Me.Units11Value.TabIndex = 85
    Me.Units11Value.Tag = "11"
    Me.Units11Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units11Value.Value = Nothing
    Me.Units11Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount10Value
    '
    Me.Amount10Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount10Value.Location = New System.Drawing.Point(528, 29)
    Me.Amount10Value.Name = "Impor10"
    Me.Amount10Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount10Value.TabIndex = 84
    Me.Amount10Value.Tag = "10"
    Me.Amount10Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount10Value.Value = Nothing
    Me.Amount10Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount10Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units10Value
    '
    Me.Units10Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units10Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units10Value.Location = New System.Drawing.Point(477, 29)
    Me.Units10Value.Name = "Unid10"
    Me.Units10Value.Size = New System.Drawing.Size(45, 22)
    Me.Units10Value.TabIndex = 83
    Me.Units10Value.Tag = "10"
    Me.Units10Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units10Value.Value = Nothing
    Me.Units10Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount9Value
    '
    Me.Amount9Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount9Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount9Value.Location = New System.Drawing.Point(208, 257)
    Me.Amount9Value.Name = "Impor9"
    Me.Amount9Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount9Value.TabIndex = 82
    Me.Amount9Value.Tag = "9"
    Me.Amount9Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount9Value.Value = Nothing
    Me.Amount9Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount9Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units9Value
    '
    Me.Units9Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units9Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units9Value.Location = New System.Drawing.Point(157, 257)
    Me.Units9Value.Name = "Unid9"
    Me.Units9Value.Size = New System.Drawing.Size(45, 22)
    Me.Units9Value.TabIndex = 81
    Me.Units9Value.Tag = "9"
    Me.Units9Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units9Value.Value = Nothing
    Me.Units9Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount8Value
    '
    Me.Amount8Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount8Value.Location = New System.Drawing.Point(208, 228)
    Me.Amount8Value.Name = "Impor8"
    Me.Amount8Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount8Value.TabIndex = 80
    Me.Amount8Value.Tag = "8"
    Me.Amount8Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount8Value.Value = Nothing
    Me.Amount8Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount8Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units8Value
    '
    Me.Units8Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units8Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units8Value.Location = New System.Drawing.Point(157, 228)
    Me.Units8Value.Name = "Unid8"
    Me.Units8Value.Size = New System.Drawing.Size(45, 22)
    Me.Units8Value.TabIndex = 79
    Me.Units8Value.Tag = "8"
    Me.Units8Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units8Value.Value = Nothing
    Me.Units8Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount7Value
    '
    Me.Amount7Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount7Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount7Value.Location = New System.Drawing.Point(208, 199)
    Me.Amount7Value.Name = "Impor7"
    Me.Amount7Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount7Value.TabIndex = 78
    Me.Amount7Value.Tag = "7"
    Me.Amount7Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount7Value.Value = Nothing
    Me.Amount7Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount7Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units7Value
    '
    Me.Units7Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units7Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units7Value.Location = New System.Drawing.Point(157, 199)
    Me.Units7Value.Name = "Unid7"
    Me.Units7Value.Size = New System.Drawing.Size(45, 22)
    Me.Units7Value.TabIndex = 77
    Me.Units7Value.Tag = "7"
    Me.Units7Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units7Value.Value = Nothing
    Me.Units7Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount6Value
    '
    Me.Amount6Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount6Value.Location = New System.Drawing.Point(208, 171)
    Me.Amount6Value.Name = "Impor6"
    Me.Amount6Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount6Value.TabIndex = 76
    Me.Amount6Value.Tag = "6"
    Me.Amount6Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount6Value.Value = Nothing
    Me.Amount6Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount6Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units6Value
    '
    Me.Units6Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units6Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units6Value.Location = New System.Drawing.Point(157, 171)
    Me.Units6Value.Name = "Unid6"
    Me.Units6Value.Size = New System.Drawing.Size(45, 22)
    Me.Units6Value.TabIndex = 75
    Me.Units6Value.Tag = "6"
    Me.Units6Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units6Value.Value = Nothing
    Me.Units6Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount5Value
    '
    Me.Amount5Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount5Value.Location = New System.Drawing.Point(208, 143)
    Me.Amount5Value.Name = "Impor5"
    Me.Amount5Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount5Value.TabIndex = 74
    Me.Amount5Value.Tag = "5"
    Me.Amount5Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount5Value.Value = Nothing
    Me.Amount5Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount5Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units5Value
    '
    Me.Units5Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units5Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units5Value.Location = New System.Drawing.Point(157, 143)
    Me.Units5Value.Name = "Unid5"
    Me.Units5Value.Size = New System.Drawing.Size(45, 22)
    Me.Units5Value.TabIndex = 73
    Me.Units5Value.Tag = "5"
    Me.Units5Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units5Value.Value = Nothing
    Me.Units5Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount4Value
    '
    Me.Amount4Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount4Value.Location = New System.Drawing.Point(208, 114)
    Me.Amount4Value.Name = "Impor4"
    Me.Amount4Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount4Value.TabIndex = 72
    Me.Amount4Value.Tag = "4"
    Me.Amount4Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount4Value.Value = Nothing
    Me.Amount4Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount4Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units4Value
    '
    Me.Units4Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units4Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units4Value.Location = New System.Drawing.Point(157, 114)
    Me.Units4Value.Name = "Unid4"
    Me.Units4Value.Size = New System.Drawing.Size(45, 22)
    Me.Units4Value.TabIndex = 71
    Me.Units4Value.Tag = "4"
    Me.Units4Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units4Value.Value = Nothing
    Me.Units4Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount3Value
    '
    Me.Amount3Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount3Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount3Value.Location = New System.Drawing.Point(208, 86)
    Me.Amount3Value.Name = "Impor3"
    Me.Amount3Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount3Value.TabIndex = 70
    Me.Amount3Value.Tag = "3"
    Me.Amount3Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount3Value.Value = Nothing
    Me.Amount3Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount3Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units3Value
    '
    Me.Units3Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units3Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units3Value.Location = New System.Drawing.Point(157, 86)
    Me.Units3Value.Name = "Unid3"
    Me.Units3Value.Size = New System.Drawing.Size(45, 22)
    Me.Units3Value.TabIndex = 69
    Me.Units3Value.Tag = "3"
    Me.Units3Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units3Value.Value = Nothing
    Me.Units3Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount2Value
    '
    Me.Amount2Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount2Value.Location = New System.Drawing.Point(208, 57)
    Me.Amount2Value.Name = "Impor2"
    Me.Amount2Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount2Value.TabIndex = 68
    Me.Amount2Value.Tag = "2"
    Me.Amount2Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount2Value.Value = Nothing
    Me.Amount2Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount2Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units2Value
    '
    Me.Units2Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units2Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units2Value.Location = New System.Drawing.Point(157, 57)
    Me.Units2Value.Name = "Unid2"
    Me.Units2Value.Size = New System.Drawing.Size(45, 22)
    Me.Units2Value.TabIndex = 67
    Me.Units2Value.Tag = "2"
    Me.Units2Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units2Value.Value = Nothing
    Me.Units2Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Amount1Value
    '
    Me.Amount1Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Amount1Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Amount1Value.Location = New System.Drawing.Point(208, 29)
    Me.Amount1Value.Name = "Impor1"
    Me.Amount1Value.Size = New System.Drawing.Size(78, 22)
    Me.Amount1Value.TabIndex = 66
    Me.Amount1Value.Tag = "1"
    Me.Amount1Value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Amount1Value.Value = Nothing
    Me.Amount1Value.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.Amount1Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Units1Value
    '
    Me.Units1Value.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Units1Value.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Units1Value.Location = New System.Drawing.Point(157, 29)
    Me.Units1Value.Name = "Unid1"
    Me.Units1Value.Size = New System.Drawing.Size(45, 22)
    Me.Units1Value.TabIndex = 65
    Me.Units1Value.Tag = "1"
    Me.Units1Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Units1Value.Value = Nothing
    Me.Units1Value.VerFechaLimite = New Date(CType(0, Long))
    '
    'Description18Label
    '
    Me.Description18Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description18Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description18Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description18Label.Location = New System.Drawing.Point(335, 257)
    Me.Description18Label.Name = "Desc18"
    Me.Description18Label.Size = New System.Drawing.Size(136, 22)
    Me.Description18Label.TabIndex = 63
    Me.Description18Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description9Label
    '
    Me.Description9Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description9Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description9Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description9Label.Location = New System.Drawing.Point(15, 257)
    Me.Description9Label.Name = "Desc9"
    Me.Description9Label.Size = New System.Drawing.Size(136, 22)
    Me.Description9Label.TabIndex = 60
    Me.Description9Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description17Label
    '
    Me.Description17Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description17Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description17Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description17Label.Location = New System.Drawing.Point(335, 228)
    Me.Description17Label.Name = "Desc17"
    Me.Description17Label.Size = New System.Drawing.Size(136, 22)
    Me.Description17Label.TabIndex = 57
    Me.Description17Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description8Label
    '
    Me.Description8Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description8Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description8Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description8Label.Location = New System.Drawing.Point(15, 228)
    Me.Description8Label.Name = "Desc8"
    Me.Description8Label.Size = New System.Drawing.Size(136, 22)
    Me.Description8Label.TabIndex = 54
    Me.Description8Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description16Label
    '
    Me.Description16Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description16Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description16Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description16Label.Location = New System.Drawing.Point(335, 199)
    Me.Description16Label.Name = "Desc16"
    Me.Description16Label.Size = New System.Drawing.Size(136, 22)
    Me.Description16Label.TabIndex = 51
    Me.Description16Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description7Label
    '
    Me.Description7Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description7Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description7Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description7Label.Location = New System.Drawing.Point(15, 199)
    Me.Description7Label.Name = "Desc7"
    Me.Description7Label.Size = New System.Drawing.Size(136, 22)
    Me.Description7Label.TabIndex = 48
    Me.Description7Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description15Label
    '
    Me.Description15Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description15Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description15Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description15Label.Location = New System.Drawing.Point(335, 171)
    Me.Description15Label.Name = "Desc15"
    Me.Description15Label.Size = New System.Drawing.Size(136, 22)
    Me.Description15Label.TabIndex = 45
    Me.Description15Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description6Label
    '
    Me.Description6Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description6Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description6Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description6Label.Location = New System.Drawing.Point(15, 171)
    Me.Description6Label.Name = "Desc6"
    Me.Description6Label.Size = New System.Drawing.Size(136, 22)
    Me.Description6Label.TabIndex = 42
    Me.Description6Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description14Label
    '
    Me.Description14Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description14Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description14Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description14Label.Location = New System.Drawing.Point(335, 143)
    Me.Description14Label.Name = "Desc14"
    Me.Description14Label.Size = New System.Drawing.Size(136, 22)
    Me.Description14Label.TabIndex = 39
    Me.Description14Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description5Label
    '
    Me.Description5Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description5Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description5Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description5Label.Location = New System.Drawing.Point(15, 143)
    Me.Description5Label.Name = "Desc5"
    Me.Description5Label.Size = New System.Drawing.Size(136, 22)
    Me.Description5Label.TabIndex = 36
    Me.Description5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description13Label
    '
    Me.Description13Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description13Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description13Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description13Label.Location = New System.Drawing.Point(335, 114)
    Me.Description13Label.Name = "Desc13"
    Me.Description13Label.Size = New System.Drawing.Size(136, 22)
    Me.Description13Label.TabIndex = 33
    Me.Description13Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description4Label
    '
    Me.Description4Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description4Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description4Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description4Label.Location = New System.Drawing.Point(15, 114)
    Me.Description4Label.Name = "Desc4"
    Me.Description4Label.Size = New System.Drawing.Size(136, 22)
    Me.Description4Label.TabIndex = 30
    Me.Description4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description12Label
    '
    Me.Description12Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description12Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description12Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description12Label.Location = New System.Drawing.Point(335, 86)
    Me.Description12Label.Name = "Desc12"
    Me.Description12Label.Size = New System.Drawing.Size(136, 22)
    Me.Description12Label.TabIndex = 27
    Me.Description12Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description3Label
    '
    Me.Description3Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description3Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description3Label.Location = New System.Drawing.Point(15, 86)
    Me.Description3Label.Name = "Desc3"
    Me.Description3Label.Size = New System.Drawing.Size(136, 22)
    Me.Description3Label.TabIndex = 24
    Me.Description3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description11Label
    '
    Me.Description11Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description11Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description11Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description11Label.Location = New System.Drawing.Point(335, 57)
    Me.Description11Label.Name = "Desc11"
    Me.Description11Label.Size = New System.Drawing.Size(136, 22)
    Me.Description11Label.TabIndex = 21
    Me.Description11Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description2Label
    '
    Me.Description2Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description2Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description2Label.Location = New System.Drawing.Point(15, 57)
    Me.Description2Label.Name = "Desc2"
    Me.Description2Label.Size = New System.Drawing.Size(136, 22)
    Me.Description2Label.TabIndex = 18
    Me.Description2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'RightAmountHeaderLabel
    '
    Me.RightAmountHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RightAmountHeaderLabel.Location = New System.Drawing.Point(528, 4)
    Me.RightAmountHeaderLabel.Name = "Label5"
    Me.RightAmountHeaderLabel.Size = New System.Drawing.Size(78, 22)
    Me.RightAmountHeaderLabel.TabIndex = 16
    Me.RightAmountHeaderLabel.Text = "Importe"
    Me.RightAmountHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'RightUnitsHeaderLabel
    '
    Me.RightUnitsHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RightUnitsHeaderLabel.Location = New System.Drawing.Point(477, 4)
    Me.RightUnitsHeaderLabel.Name = "Label6"
    Me.RightUnitsHeaderLabel.Size = New System.Drawing.Size(45, 22)
    Me.RightUnitsHeaderLabel.TabIndex = 15
    Me.RightUnitsHeaderLabel.Text = "Unid."
    Me.RightUnitsHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LeftAmountHeaderLabel
    '
    Me.LeftAmountHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LeftAmountHeaderLabel.Location = New System.Drawing.Point(208, 5)
    Me.LeftAmountHeaderLabel.Name = "Label4"
    Me.LeftAmountHeaderLabel.Size = New System.Drawing.Size(78, 22)
    Me.LeftAmountHeaderLabel.TabIndex = 14
    Me.LeftAmountHeaderLabel.Text = "Importe"
    Me.LeftAmountHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LeftUnitsHeaderLabel
    '
    Me.LeftUnitsHeaderLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LeftUnitsHeaderLabel.Location = New System.Drawing.Point(157, 5)
    Me.LeftUnitsHeaderLabel.Name = "Label3"
    Me.LeftUnitsHeaderLabel.Size = New System.Drawing.Size(45, 22)
    Me.LeftUnitsHeaderLabel.TabIndex = 13
    Me.LeftUnitsHeaderLabel.Text = "Unid."
    Me.LeftUnitsHeaderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Description10Label
    '
    Me.Description10Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description10Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description10Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description10Label.Location = New System.Drawing.Point(335, 29)
    Me.Description10Label.Name = "Desc10"
    Me.Description10Label.Size = New System.Drawing.Size(136, 22)
    Me.Description10Label.TabIndex = 11
    Me.Description10Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Description1Label
    '
    Me.Description1Label.BackColor = System.Drawing.Color.WhiteSmoke
    Me.Description1Label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Description1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Description1Label.Location = New System.Drawing.Point(15, 29)
    Me.Description1Label.Name = "Desc1"
    Me.Description1Label.Size = New System.Drawing.Size(136, 22)
    Me.Description1Label.TabIndex = 8
    Me.Description1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ButtonPanel
    '
    Me.ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
    Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ButtonPanel.Controls.Add(Me.ExitButton)
    Me.ButtonPanel.Controls.Add(Me.PrintButton)
    Me.ButtonPanel.Controls.Add(Me.AcceptButton)
    Me.ButtonPanel.Controls.Add(Me.ClearButton)
    Me.ButtonPanel.Location = New System.Drawing.Point(282, 351)
    Me.ButtonPanel.Name = "Panel2"
    Me.ButtonPanel.Size = New System.Drawing.Size(347, 195)
    Me.ButtonPanel.TabIndex = 56
    '
    'ExitButton
    '
    Me.ExitButton.Appearance = Appearance42
    Me.ExitButton.BackColor = System.Drawing.Color.Transparent
    Me.ExitButton.ConHover = True
    Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
    Me.ExitButton.Image = Nothing
    Me.ExitButton.Location = New System.Drawing.Point(81, 150)
    Me.ExitButton.Name = "Funcion4"
    Me.ExitButton.PressedAppearance = Appearance42
    Me.ExitButton.Size = New System.Drawing.Size(183, 30)
    Me.ExitButton.TabIndex = 62
    Me.ExitButton.Text = "Salir"
    Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
    '
    'PrintButton
    '
    Me.PrintButton.Appearance = Appearance43
    Me.PrintButton.BackColor = System.Drawing.Color.Transparent
    Me.PrintButton.ConHover = True
    Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
    Me.PrintButton.Image = Nothing
    Me.PrintButton.Location = New System.Drawing.Point(81, 103)
    Me.PrintButton.Name = "Funcion3"
    Me.PrintButton.PressedAppearance = Appearance43
    Me.PrintButton.Size = New System.Drawing.Size(183, 30)
    Me.PrintButton.TabIndex = 61
    Me.PrintButton.Text = "Imprimir"
    Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
    '
    'AcceptButton
    '
    Me.AcceptButton.Appearance = Appearance44
    Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
    Me.AcceptButton.ConHover = True
    Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
    Me.AcceptButton.Image = Nothing
    Me.AcceptButton.Location = New System.Drawing.Point(81, 12)
    Me.AcceptButton.Name = "Funcion2"
    Me.AcceptButton.PressedAppearance = Appearance44
    Me.AcceptButton.Size = New System.Drawing.Size(183, 30)
    Me.AcceptButton.TabIndex = 60
    Me.AcceptButton.Text = "Aceptar"
    Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
    '
    'ClearButton
    '
    Me.ClearButton.Appearance = Appearance45
    Me.ClearButton.BackColor = System.Drawing.Color.Transparent
    Me.ClearButton.ConHover = True
    Me.ClearButton.DialogResult = System.Windows.Forms.DialogResult.None
    Me.ClearButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ClearButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
    Me.ClearButton.Image = Nothing
    Me.ClearButton.Location = New System.Drawing.Point(81, 58)
    Me.ClearButton.Name = "Funcion1"
    Me.ClearButton.PressedAppearance = Appearance45
    Me.ClearButton.Size = New System.Drawing.Size(183, 30)
    Me.ClearButton.TabIndex = 59
    Me.ClearButton.Text = "Limpiar Pantalla"
    Me.ClearButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ClearButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
    '
    'TotalPanel
    '
    Me.TotalPanel.BackColor = System.Drawing.Color.White
    Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.TotalPanel.Controls.Add(Me.TotalAmountValue)
    Me.TotalPanel.Controls.Add(Me.TotalDesgloseCaption)
    Me.TotalPanel.Location = New System.Drawing.Point(282, 302)
    Me.TotalPanel.Name = "Panel3"
    Me.TotalPanel.Size = New System.Drawing.Size(347, 47)
    Me.TotalPanel.TabIndex = 57
    '
    'TotalAmountValue
    '
    Me.TotalAmountValue.BackColor = System.Drawing.Color.Black
    Me.TotalAmountValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TotalAmountValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TotalAmountValue.ForeColor = System.Drawing.Color.White
    Me.TotalAmountValue.Location = New System.Drawing.Point(201, 11)
    Me.TotalAmountValue.Name = "TotalDesglose"
    Me.TotalAmountValue.Size = New System.Drawing.Size(129, 22)
    Me.TotalAmountValue.TabIndex = 101
    Me.TotalAmountValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.TotalAmountValue.Value = Nothing
    Me.TotalAmountValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
    Me.TotalAmountValue.VerFechaLimite = New Date(CType(0, Long))
    '
    'TotalDesgloseCaption
    '
    Me.TotalDesgloseCaption.BackColor = System.Drawing.Color.Black
    Me.TotalDesgloseCaption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.TotalDesgloseCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TotalDesgloseCaption.ForeColor = System.Drawing.Color.White
    Me.TotalDesgloseCaption.Location = New System.Drawing.Point(17, 11)
    Me.TotalDesgloseCaption.Name = "Label23"
    Me.TotalDesgloseCaption.Size = New System.Drawing.Size(178, 22)
    Me.TotalDesgloseCaption.TabIndex = 62
    Me.TotalDesgloseCaption.Text = "TOTAL DESGLOSE"
    Me.TotalDesgloseCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
    Me.Calculator.ForeColorPantalla = System.Drawing.Color.White
    Me.Calculator.FormasTeclas = CapaUtil.zModTiposTPV.FormasTecla.Cuadrada
    Me.Calculator.LabCal = ""
    Me.Calculator.Location = New System.Drawing.Point(6, 302)
    Me.Calculator.MargenDer = 3
    Me.Calculator.MargenInf = 4
    Me.Calculator.MargenIzq = 3
    Me.Calculator.MargenSup = 3
    Me.Calculator.Name = "ZCalculadora1"
    Me.Calculator.PantallaHeight = 25
    Me.Calculator.PantallaVisible = True
    Me.Calculator.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.Calculator.RadioTeclas = 4
    Me.Calculator.SeparacionVerBtn = 0
    Me.Calculator.SeparacionVerPant = 5
    Me.Calculator.SeperacionHorBtn = 0
    Me.Calculator.Size = New System.Drawing.Size(273, 244)
    Me.Calculator.TabIndex = 0
    Me.Calculator.TabStop = False
    Me.Calculator.TamanyoSombraTeclas = 2
    '
    'FormTpvDesgloseMonedaArqueo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(635, 552)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.KeyPreview = True
    Me.Name = "FormTpvDesgloseMonedaArqueo"
    Me.ShowInTaskbar = False
    Me.Text = "DESGLOSE MONEDA EFECTIVO CAJA"
    Me.PanelPpal.ResumeLayout(False)
    Me.AmountPanel.ResumeLayout(False)
    Me.ButtonPanel.ResumeLayout(False)
    Me.TotalPanel.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Calculator As CapaUtil.zCalculadora
  Friend WithEvents AmountPanel As System.Windows.Forms.Panel
  Friend WithEvents Description18Label As Label
  Friend WithEvents Description17Label As Label
  Friend WithEvents Description16Label As Label
  Friend WithEvents Description15Label As Label
  Friend WithEvents Description14Label As Label
  Friend WithEvents Description13Label As Label
  Friend WithEvents Description12Label As Label
  Friend WithEvents Description11Label As Label
  Friend WithEvents RightAmountHeaderLabel As Label
  Friend WithEvents RightUnitsHeaderLabel As Label
  Friend WithEvents LeftAmountHeaderLabel As Label
  Friend WithEvents Description10Label As Label
  Friend WithEvents ButtonPanel As Panel
  Friend WithEvents TotalPanel As Panel
  Friend WithEvents TotalDesgloseCaption As Label
  Friend WithEvents TotalAmountValue As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Description9Label As Label
  Friend WithEvents Description8Label As Label
  Friend WithEvents Description7Label As Label
  Friend WithEvents Description6Label As Label
  Friend WithEvents Description5Label As Label
  Friend WithEvents Description4Label As Label
  Friend WithEvents Description3Label As Label
  Friend WithEvents Description2Label As Label
  Friend WithEvents Description1Label As Label
  Friend WithEvents LeftUnitsHeaderLabel As Label
  Friend WithEvents Amount18Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units18Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount17Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units17Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount16Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units16Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount15Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units15Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount14Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units14Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount13Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units13Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount12Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units12Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount11Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units11Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount10Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units10Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount9Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units9Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount8Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units8Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount7Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units7Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount6Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units6Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount5Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units5Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount4Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units4Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount3Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units3Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount2Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units2Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Amount1Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents Units1Value As CapaUtil.TellaNoLabelFormat
  Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
  Friend WithEvents ClearButton As CapaUtil.TellaNoBotonSinFoco
  Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
  Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
End Class
