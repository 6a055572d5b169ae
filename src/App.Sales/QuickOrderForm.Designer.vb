<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QuickOrderForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EncargosRapidos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Proporcion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Turno")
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
        Me.HoursList = New System.Windows.Forms.ListBox()
        Me.MinutesList = New System.Windows.Forms.ListBox()
        Me.DetailsPanel = New System.Windows.Forms.Panel()
        Me.MinutesButton = New CapaUtil.TellaNoBotonClick()
        Me.MinutesLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HourButton = New CapaUtil.TellaNoBotonClick()
        Me.HourLabel = New CapaUtil.TellaNoLabelFormat()
        Me.DateLabel = New CapaUtil.TellaNoLabelFormat()
        Me.ClientCaption = New System.Windows.Forms.Label()
        Me.PhoneButton = New CapaUtil.TellaNoBotonClick()
        Me.HourCaption = New System.Windows.Forms.Label()
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick()
        Me.ClientCodeButton = New CapaUtil.TellaNoBotonClick()
        Me.DateCaption = New System.Windows.Forms.Label()
        Me.ClientCodeLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PhoneLabel = New CapaUtil.TellaNoLabelFormat()
        Me.LblNombreCliente = New System.Windows.Forms.Label()
        Me.DateButton = New CapaUtil.TellaNoBotonClick()
        Me.DataPanel = New System.Windows.Forms.Panel()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.QuickOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuickOrdersDataSet = New CapaDatos.DsEncargosRapidos()
        Me.AmountLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.DetailsPanel.SuspendLayout()
        Me.DataPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuickOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuickOrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.AcceptButton)
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 536)
        Me.PanelPie.Size = New System.Drawing.Size(633, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HoursList)
        Me.PanelPpal.Controls.Add(Me.MinutesList)
        Me.PanelPpal.Controls.Add(Me.DetailsPanel)
        Me.PanelPpal.Controls.Add(Me.DataPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(633, 605)
        Me.PanelPpal.Controls.SetChildIndex(Me.DataPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailsPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MinutesList, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HoursList, 0)
        '
        'HoursList
        '
        Me.HoursList.BackColor = System.Drawing.Color.White
        Me.HoursList.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursList.ForeColor = System.Drawing.Color.Maroon
        Me.HoursList.FormattingEnabled = True
        Me.HoursList.HorizontalExtent = 50
        Me.HoursList.ItemHeight = 37
        Me.HoursList.Location = New System.Drawing.Point(93, 196)
        Me.HoursList.Margin = New System.Windows.Forms.Padding(10)
        Me.HoursList.Name = "ListaHoras"
        Me.HoursList.Size = New System.Drawing.Size(79, 337)
        Me.HoursList.TabIndex = 176
        Me.HoursList.Visible = False
        '
        'MinutesList
        '
        Me.MinutesList.BackColor = System.Drawing.Color.White
        Me.MinutesList.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesList.ForeColor = System.Drawing.Color.Maroon
        Me.MinutesList.FormattingEnabled = True
        Me.MinutesList.HorizontalExtent = 50
        Me.MinutesList.ItemHeight = 37
        Me.MinutesList.Location = New System.Drawing.Point(311, 195)
        Me.MinutesList.Margin = New System.Windows.Forms.Padding(10)
        Me.MinutesList.Name = "ListaMinutos"
        Me.MinutesList.Size = New System.Drawing.Size(79, 226)
        Me.MinutesList.TabIndex = 175
        Me.MinutesList.Visible = False
        '
        'DetailsPanel
        '
        Me.DetailsPanel.BackColor = System.Drawing.Color.White
        Me.DetailsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailsPanel.Controls.Add(Me.MinutesButton)
        Me.DetailsPanel.Controls.Add(Me.MinutesLabel)
        Me.DetailsPanel.Controls.Add(Me.Label4)
        Me.DetailsPanel.Controls.Add(Me.HourButton)
        Me.DetailsPanel.Controls.Add(Me.HourLabel)
        Me.DetailsPanel.Controls.Add(Me.DateLabel)
        Me.DetailsPanel.Controls.Add(Me.ClientCaption)
        Me.DetailsPanel.Controls.Add(Me.PhoneButton)
        Me.DetailsPanel.Controls.Add(Me.HourCaption)
        Me.DetailsPanel.Controls.Add(Me.BtnNombreCliente)
        Me.DetailsPanel.Controls.Add(Me.ClientCodeButton)
        Me.DetailsPanel.Controls.Add(Me.DateCaption)
        Me.DetailsPanel.Controls.Add(Me.ClientCodeLabel)
        Me.DetailsPanel.Controls.Add(Me.Label8)
        Me.DetailsPanel.Controls.Add(Me.PhoneLabel)
        Me.DetailsPanel.Controls.Add(Me.LblNombreCliente)
        Me.DetailsPanel.Controls.Add(Me.DateButton)
        Me.DetailsPanel.Location = New System.Drawing.Point(6, 5)
        Me.DetailsPanel.Name = "Panel4"
        Me.DetailsPanel.Size = New System.Drawing.Size(622, 176)
        Me.DetailsPanel.TabIndex = 172
        '
        'MinutesButton
        '
        Me.MinutesButton.BackColor = System.Drawing.Color.Transparent
        Me.MinutesButton.CausesValidation = False
        Me.MinutesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesButton.Location = New System.Drawing.Point(389, 130)
        Me.MinutesButton.Name = "BtnMinutos"
        Me.MinutesButton.Size = New System.Drawing.Size(45, 23)
        Me.MinutesButton.TabIndex = 168
        Me.MinutesButton.TabStop = False
        Me.MinutesButton.Text = ". . ."
        Me.MinutesButton.UseVisualStyleBackColor = False
        '
        'MinutesLabel
        '
        Me.MinutesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MinutesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MinutesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesLabel.Location = New System.Drawing.Point(304, 130)
        Me.MinutesLabel.Name = "LblMinutos"
        Me.MinutesLabel.Size = New System.Drawing.Size(79, 23)
        Me.MinutesLabel.TabIndex = 166
        Me.MinutesLabel.Text = "10:30"
        Me.MinutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MinutesLabel.Value = New Date(1, 1, 1, 10, 30, 0, 0)
        Me.MinutesLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.MinutesLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(238, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 23)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "Minutos"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HourButton
        '
        Me.HourButton.BackColor = System.Drawing.Color.Transparent
        Me.HourButton.CausesValidation = False
        Me.HourButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourButton.Location = New System.Drawing.Point(171, 130)
        Me.HourButton.Name = "BtnHora"
        Me.HourButton.Size = New System.Drawing.Size(45, 23)
        Me.HourButton.TabIndex = 165
        Me.HourButton.TabStop = False
        Me.HourButton.Text = ". . ."
        Me.HourButton.UseVisualStyleBackColor = False
        '
        'HourLabel
        '
        Me.HourLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HourLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HourLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourLabel.Location = New System.Drawing.Point(86, 130)
        Me.HourLabel.Name = "LblHora"
        Me.HourLabel.Size = New System.Drawing.Size(79, 23)
        Me.HourLabel.TabIndex = 163
        Me.HourLabel.Text = "10:30"
        Me.HourLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HourLabel.Value = New Date(1, 1, 1, 10, 30, 0, 0)
        Me.HourLabel.VerFechaComo = CapaUtil.zFormatStr.TipoFecha.SoloHoraMin
        Me.HourLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DateLabel
        '
        Me.DateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(86, 13)
        Me.DateLabel.Name = "LblFecha"
        Me.DateLabel.Size = New System.Drawing.Size(79, 23)
        Me.DateLabel.TabIndex = 127
        Me.DateLabel.Text = "27/10/2009"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DateLabel.Value = New Date(2009, 10, 27, 0, 0, 0, 0)
        Me.DateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.DateLabel.VerFechaLimite = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'ClientCaption
        '
        Me.ClientCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCaption.Location = New System.Drawing.Point(20, 51)
        Me.ClientCaption.Name = "Label5"
        Me.ClientCaption.Size = New System.Drawing.Size(58, 23)
        Me.ClientCaption.TabIndex = 134
        Me.ClientCaption.Text = "Cliente"
        Me.ClientCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneButton
        '
        Me.PhoneButton.BackColor = System.Drawing.Color.Transparent
        Me.PhoneButton.CausesValidation = False
        Me.PhoneButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneButton.Location = New System.Drawing.Point(220, 91)
        Me.PhoneButton.Name = "BtnTelefono"
        Me.PhoneButton.Size = New System.Drawing.Size(45, 23)
        Me.PhoneButton.TabIndex = 150
        Me.PhoneButton.TabStop = False
        Me.PhoneButton.Text = ". . ."
        Me.PhoneButton.UseVisualStyleBackColor = False
        '
        'HourCaption
        '
        Me.HourCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HourCaption.Location = New System.Drawing.Point(20, 131)
        Me.HourCaption.Name = "Label1"
        Me.HourCaption.Size = New System.Drawing.Size(58, 23)
        Me.HourCaption.TabIndex = 164
        Me.HourCaption.Text = "Hora"
        Me.HourCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(389, 51)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(45, 23)
        Me.BtnNombreCliente.TabIndex = 137
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'ClientCodeButton
        '
        Me.ClientCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.ClientCodeButton.CausesValidation = False
        Me.ClientCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeButton.Location = New System.Drawing.Point(540, 51)
        Me.ClientCodeButton.Name = "BtnCodCliente"
        Me.ClientCodeButton.Size = New System.Drawing.Size(45, 23)
        Me.ClientCodeButton.TabIndex = 133
        Me.ClientCodeButton.TabStop = False
        Me.ClientCodeButton.Text = ". . ."
        Me.ClientCodeButton.UseVisualStyleBackColor = False
        '
        'DateCaption
        '
        Me.DateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaption.Location = New System.Drawing.Point(20, 13)
        Me.DateCaption.Name = "Label14"
        Me.DateCaption.Size = New System.Drawing.Size(58, 23)
        Me.DateCaption.TabIndex = 82
        Me.DateCaption.Text = "Fecha"
        Me.DateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientCodeLabel
        '
        Me.ClientCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeLabel.Location = New System.Drawing.Point(455, 51)
        Me.ClientCodeLabel.Name = "LblCodCliente"
        Me.ClientCodeLabel.Size = New System.Drawing.Size(79, 23)
        Me.ClientCodeLabel.TabIndex = 135
        Me.ClientCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 23)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "Teléfono"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhoneLabel
        '
        Me.PhoneLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PhoneLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(86, 91)
        Me.PhoneLabel.Name = "LblTelefono"
        Me.PhoneLabel.Size = New System.Drawing.Size(128, 23)
        Me.PhoneLabel.TabIndex = 148
        Me.PhoneLabel.Text = "600000000"
        Me.PhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PhoneLabel.Value = New Decimal(New Integer() {600000000, 0, 0, 0})
        Me.PhoneLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'LblNombreCliente
        '
        Me.LblNombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreCliente.Location = New System.Drawing.Point(86, 51)
        Me.LblNombreCliente.Name = "LblNombreCliente"
        Me.LblNombreCliente.Size = New System.Drawing.Size(297, 23)
        Me.LblNombreCliente.TabIndex = 136
        Me.LblNombreCliente.Text = "Sra. Martina (la vecina del segundo)"
        Me.LblNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateButton
        '
        Me.DateButton.BackColor = System.Drawing.Color.Transparent
        Me.DateButton.CausesValidation = False
        Me.DateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateButton.Location = New System.Drawing.Point(171, 13)
        Me.DateButton.Name = "BtnFecha"
        Me.DateButton.Size = New System.Drawing.Size(45, 23)
        Me.DateButton.TabIndex = 128
        Me.DateButton.TabStop = False
        Me.DateButton.Text = ". . ."
        Me.DateButton.UseVisualStyleBackColor = False
        '
        'DataPanel
        '
        Me.DataPanel.BackColor = System.Drawing.Color.White
        Me.DataPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPanel.Controls.Add(Me.Grid)
        Me.DataPanel.Controls.Add(Me.AmountLabel)
        Me.DataPanel.Controls.Add(Me.UpButton)
        Me.DataPanel.Controls.Add(Me.Label3)
        Me.DataPanel.Controls.Add(Me.HomeButton)
        Me.DataPanel.Controls.Add(Me.EndButton)
        Me.DataPanel.Controls.Add(Me.DownButton)
        Me.DataPanel.Location = New System.Drawing.Point(6, 187)
        Me.DataPanel.Name = "Panel1"
        Me.DataPanel.Size = New System.Drawing.Size(622, 337)
        Me.DataPanel.TabIndex = 173
        '
        'Grid
        '
        Me.Grid.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.QuickOrderBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 279
        UltraGridColumn5.Header.Caption = "Uds"
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Width = 50
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 65
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance2.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance2
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.Grid.DisplayLayout.InterBandSpacing = 0
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.Grid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "False"
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.Grid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.FontData.Name = "Arial"
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance5.FontData.Name = "Arial"
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance5
        Me.Grid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.Grid.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(18, 14)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(516, 268)
        Me.Grid.TabIndex = 106
        '
        'QuickOrderBindingSource
        '
        Me.QuickOrderBindingSource.DataMember = "EncargosRapidos_Lineas"
        Me.QuickOrderBindingSource.DataSource = Me.QuickOrdersDataSet
        '
        'QuickOrdersDataSet
        '
        Me.QuickOrdersDataSet.DataSetName = "DsEncargosRapidos"
        Me.QuickOrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AmountLabel
        '
        Me.AmountLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AmountLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(120, 292)
        Me.AmountLabel.Name = "LabelImporte"
        Me.AmountLabel.Size = New System.Drawing.Size(81, 23)
        Me.AmountLabel.TabIndex = 105
        Me.AmountLabel.Text = "8888,88 €"
        Me.AmountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AmountLabel.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.AmountLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.UdsVenta
        Me.AmountLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.AmountLabel.VerMoneda = True
        '
        'UpButton
        '
        Me.UpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UpButton.Appearance = Appearance6
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(548, 64)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance6
        Me.UpButton.Size = New System.Drawing.Size(43, 43)
        Me.UpButton.TabIndex = 101
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 292)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 23)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "IMPORTE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HomeButton.Appearance = Appearance7
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(548, 14)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance7
        Me.HomeButton.Size = New System.Drawing.Size(43, 43)
        Me.HomeButton.TabIndex = 100
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'EndButton
        '
        Me.EndButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EndButton.Appearance = Appearance8
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(548, 239)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance8
        Me.EndButton.Size = New System.Drawing.Size(43, 43)
        Me.EndButton.TabIndex = 103
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'DownButton
        '
        Me.DownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DownButton.Appearance = Appearance9
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(548, 187)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance9
        Me.DownButton.Size = New System.Drawing.Size(43, 43)
        Me.DownButton.TabIndex = 102
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'AcceptButton
        '
        Me.AcceptButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AcceptButton.Appearance = Appearance10
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.GUARDAR
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(484, 14)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance10
        Me.AcceptButton.Size = New System.Drawing.Size(124, 39)
        Me.AcceptButton.TabIndex = 70
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelButton.Appearance = Appearance11
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(23, 14)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance11
        Me.CancelButton.Size = New System.Drawing.Size(124, 39)
        Me.CancelButton.TabIndex = 68
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrintButton.Appearance = Appearance12
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Imprimir
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(253, 14)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance12
        Me.PrintButton.Size = New System.Drawing.Size(124, 39)
        Me.PrintButton.TabIndex = 71
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Imprimir
        '
        'QuickOrderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 605)
        Me.Name = "FormTpvEncargosRapidos"
        Me.Text = "ENCARGOS RÁPIDOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.DetailsPanel.ResumeLayout(False)
        Me.DataPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuickOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuickOrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HoursList As System.Windows.Forms.ListBox
    Friend WithEvents MinutesList As System.Windows.Forms.ListBox
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents MinutesButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MinutesLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HourButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HourLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents ClientCaption As System.Windows.Forms.Label
    Friend WithEvents PhoneButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents HourCaption As System.Windows.Forms.Label
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClientCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DateCaption As System.Windows.Forms.Label
    Friend WithEvents ClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents DateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DataPanel As System.Windows.Forms.Panel
    Friend WithEvents AmountLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents QuickOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QuickOrdersDataSet As CapaDatos.DsEncargosRapidos
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
End Class
