<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservationSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Importe")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD3")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC", 0)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Cabecera", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_A_Cuenta")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_ReservaArticulos_Lineas_ReservaArticulos_Cabecera")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_ReservaArticulos_Lineas_ReservaArticulos_Cabecera", 0)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Pct")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto_Importe")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD1")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD2")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyCD3")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ReservaArticulos_Lineas_ReservaArticulos_SublineasTyC", 1)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TyC")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SelectionPanel = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.BtnNombreCliente = New CapaUtil.TellaNoBotonClick
        Me.LblNombreCliente = New System.Windows.Forms.Label
        Me.CustomerCodeLabel = New System.Windows.Forms.Label
        Me.CustomerCaption = New System.Windows.Forms.Label
        Me.CustomerCodeButton = New CapaUtil.TellaNoBotonClick
        Me.Label4 = New System.Windows.Forms.Label
        Me.FilterButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EndDateButton = New CapaUtil.TellaNoBotonClick
        Me.EndDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.StartDateButton = New CapaUtil.TellaNoBotonClick
        Me.StartDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.StartDateCaption = New System.Windows.Forms.Label
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintReceiptButton = New CapaUtil.TellaNoBotonSinFoco
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.TotalPanel = New System.Windows.Forms.Panel
        Me.TotalCaption = New System.Windows.Forms.Label
        Me.TotalValue = New CapaUtil.TellaNoLabelFormat
        Me.AdvancePanel = New System.Windows.Forms.Panel
        Me.AdvanceValue = New CapaUtil.TellaNoLabelFormat
        Me.AdvanceCaption = New System.Windows.Forms.Label
        Me.LinesGrid = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReservationDataSet = New CapaDatos.DsReservaArticulos
        Me.HeadersGrid = New CapaUtil.TellaNoGrid
        Me.HeadersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LastLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.FirstLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DownLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpLineButton = New CapaUtil.TellaNoBotonSinFoco
        Me.LastHeaderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.FirstHeaderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DownHeaderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpHeaderButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ActionPanel = New System.Windows.Forms.Panel
        Me.DeleteReservationButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PrintSummaryButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.SelectionPanel.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        Me.AdvancePanel.SuspendLayout()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 517)
        Me.PanelPie.Size = New System.Drawing.Size(814, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Controls.Add(Me.SelectionPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(814, 586)
        Me.PanelPpal.Controls.SetChildIndex(Me.SelectionPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'SelectionPanel
        '
        Me.SelectionPanel.BackColor = System.Drawing.Color.White
        Me.SelectionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SelectionPanel.Controls.Add(Me.Label6)
        Me.SelectionPanel.Controls.Add(Me.BtnNombreCliente)
        Me.SelectionPanel.Controls.Add(Me.LblNombreCliente)
        Me.SelectionPanel.Controls.Add(Me.CustomerCodeLabel)
        Me.SelectionPanel.Controls.Add(Me.CustomerCaption)
        Me.SelectionPanel.Controls.Add(Me.CustomerCodeButton)
        Me.SelectionPanel.Controls.Add(Me.Label4)
        Me.SelectionPanel.Controls.Add(Me.FilterButton)
        Me.SelectionPanel.Controls.Add(Me.EndDateButton)
        Me.SelectionPanel.Controls.Add(Me.EndDateLabel)
        Me.SelectionPanel.Controls.Add(Me.Label2)
        Me.SelectionPanel.Controls.Add(Me.StartDateButton)
        Me.SelectionPanel.Controls.Add(Me.StartDateLabel)
        Me.SelectionPanel.Controls.Add(Me.StartDateCaption)
        Me.SelectionPanel.Location = New System.Drawing.Point(10, 12)
        Me.SelectionPanel.Name = "Panel1"
        Me.SelectionPanel.Size = New System.Drawing.Size(597, 156)
        Me.SelectionPanel.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 23)
        Me.Label6.TabIndex = 183
        Me.Label6.Text = "Nombre"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnNombreCliente
        '
        Me.BtnNombreCliente.BackColor = System.Drawing.Color.Transparent
        Me.BtnNombreCliente.CausesValidation = False
        Me.BtnNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNombreCliente.Location = New System.Drawing.Point(360, 114)
        Me.BtnNombreCliente.Name = "BtnNombreCliente"
        Me.BtnNombreCliente.Size = New System.Drawing.Size(45, 23)
        Me.BtnNombreCliente.TabIndex = 182
        Me.BtnNombreCliente.TabStop = False
        Me.BtnNombreCliente.Text = ". . ."
        Me.BtnNombreCliente.UseVisualStyleBackColor = False
        '
        'LblNombreCliente
        '
        Me.LblNombreCliente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LblNombreCliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNombreCliente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreCliente.Location = New System.Drawing.Point(111, 114)
        Me.LblNombreCliente.Name = "LblNombreCliente"
        Me.LblNombreCliente.Size = New System.Drawing.Size(243, 23)
        Me.LblNombreCliente.TabIndex = 181
        Me.LblNombreCliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerCodeLabel
        '
        Me.CustomerCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CustomerCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeLabel.Location = New System.Drawing.Point(111, 73)
        Me.CustomerCodeLabel.Name = "LblCodCliente"
        Me.CustomerCodeLabel.Size = New System.Drawing.Size(79, 23)
        Me.CustomerCodeLabel.TabIndex = 180
        Me.CustomerCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CustomerCaption
        '
        Me.CustomerCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCaption.Location = New System.Drawing.Point(21, 72)
        Me.CustomerCaption.Name = "Label5"
        Me.CustomerCaption.Size = New System.Drawing.Size(58, 23)
        Me.CustomerCaption.TabIndex = 179
        Me.CustomerCaption.Text = "Cliente"
        Me.CustomerCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CustomerCodeButton
        '
        Me.CustomerCodeButton.BackColor = System.Drawing.Color.Transparent
        Me.CustomerCodeButton.CausesValidation = False
        Me.CustomerCodeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCodeButton.Location = New System.Drawing.Point(196, 73)
        Me.CustomerCodeButton.Name = "BtnCodCliente"
        Me.CustomerCodeButton.Size = New System.Drawing.Size(45, 23)
        Me.CustomerCodeButton.TabIndex = 178
        Me.CustomerCodeButton.TabStop = False
        Me.CustomerCodeButton.Text = ". . ."
        Me.CustomerCodeButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 14)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Parámetros de selección"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FilterButton
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.FilterButton.Appearance = Appearance1
        Me.FilterButton.BackColor = System.Drawing.Color.Transparent
        Me.FilterButton.ConHover = True
        Me.FilterButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FilterButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.FilterButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.FilterButton.Image = Nothing
        Me.FilterButton.Location = New System.Drawing.Point(456, 111)
        Me.FilterButton.Name = "BtnFiltrar"
        Me.FilterButton.PressedAppearance = Appearance1
        Me.FilterButton.Size = New System.Drawing.Size(121, 26)
        Me.FilterButton.TabIndex = 174
        Me.FilterButton.Text = "Filtrar"
        Me.FilterButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FilterButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'EndDateButton
        '
        Me.EndDateButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDateButton.CausesValidation = False
        Me.EndDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateButton.Location = New System.Drawing.Point(532, 32)
        Me.EndDateButton.Name = "BtnFechaFin"
        Me.EndDateButton.Size = New System.Drawing.Size(45, 23)
        Me.EndDateButton.TabIndex = 134
        Me.EndDateButton.TabStop = False
        Me.EndDateButton.Text = ". . ."
        Me.EndDateButton.UseVisualStyleBackColor = False
        '
        'EndDateLabel
        '
        Me.EndDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EndDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EndDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateLabel.Location = New System.Drawing.Point(447, 32)
        Me.EndDateLabel.Name = "LblFechaFin"
        Me.EndDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.EndDateLabel.TabIndex = 133
        Me.EndDateLabel.Text = "22/03/2011"
        Me.EndDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDateLabel.Value = New Date(2011, 3, 22, 0, 0, 0, 0)
        Me.EndDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.EndDateLabel.VerFechaLimite = New Date(1, 1, 1, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(363, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 23)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Fecha Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StartDateButton
        '
        Me.StartDateButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDateButton.CausesValidation = False
        Me.StartDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateButton.Location = New System.Drawing.Point(196, 32)
        Me.StartDateButton.Name = "BtnFechaIni"
        Me.StartDateButton.Size = New System.Drawing.Size(45, 23)
        Me.StartDateButton.TabIndex = 131
        Me.StartDateButton.TabStop = False
        Me.StartDateButton.Text = ". . ."
        Me.StartDateButton.UseVisualStyleBackColor = False
        '
        'StartDateLabel
        '
        Me.StartDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StartDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StartDateLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(111, 32)
        Me.StartDateLabel.Name = "LblFechaIni"
        Me.StartDateLabel.Size = New System.Drawing.Size(79, 23)
        Me.StartDateLabel.TabIndex = 130
        Me.StartDateLabel.Text = "15/03/2011"
        Me.StartDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDateLabel.Value = New Date(2011, 3, 15, 0, 0, 0, 0)
        Me.StartDateLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.Basico
        Me.StartDateLabel.VerFechaLimite = New Date(1, 1, 1, 0, 0, 0, 0)
        '
        'StartDateCaption
        '
        Me.StartDateCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateCaption.Location = New System.Drawing.Point(21, 32)
        Me.StartDateCaption.Name = "Label14"
        Me.StartDateCaption.Size = New System.Drawing.Size(84, 23)
        Me.StartDateCaption.TabIndex = 129
        Me.StartDateCaption.Text = "Fecha Inicial"
        Me.StartDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.BackColor2 = System.Drawing.Color.Transparent
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.SelectButton.Appearance = Appearance2
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(618, 14)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance2
        Me.SelectButton.Size = New System.Drawing.Size(128, 39)
        Me.SelectButton.TabIndex = 70
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.BackColor2 = System.Drawing.Color.Transparent
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.ExitButton.Appearance = Appearance3
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(67, 14)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance3
        Me.ExitButton.Size = New System.Drawing.Size(128, 39)
        Me.ExitButton.TabIndex = 68
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'PrintReceiptButton
        '
        Me.PrintReceiptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColor2 = System.Drawing.Color.Transparent
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.PrintReceiptButton.Appearance = Appearance4
        Me.PrintReceiptButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintReceiptButton.ConHover = True
        Me.PrintReceiptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintReceiptButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PrintReceiptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintReceiptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintReceiptButton.Image = Nothing
        Me.PrintReceiptButton.Location = New System.Drawing.Point(19, 15)
        Me.PrintReceiptButton.Name = "BtnImprimirComprobante"
        Me.PrintReceiptButton.PressedAppearance = Appearance4
        Me.PrintReceiptButton.Size = New System.Drawing.Size(150, 31)
        Me.PrintReceiptButton.TabIndex = 69
        Me.PrintReceiptButton.Text = "Imprimir Comprobante"
        Me.PrintReceiptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintReceiptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.TotalPanel)
        Me.GridPanel.Controls.Add(Me.AdvancePanel)
        Me.GridPanel.Controls.Add(Me.LinesGrid)
        Me.GridPanel.Controls.Add(Me.HeadersGrid)
        Me.GridPanel.Controls.Add(Me.LastLineButton)
        Me.GridPanel.Controls.Add(Me.FirstLineButton)
        Me.GridPanel.Controls.Add(Me.DownLineButton)
        Me.GridPanel.Controls.Add(Me.UpLineButton)
        Me.GridPanel.Controls.Add(Me.LastHeaderButton)
        Me.GridPanel.Controls.Add(Me.FirstHeaderButton)
        Me.GridPanel.Controls.Add(Me.DownHeaderButton)
        Me.GridPanel.Controls.Add(Me.UpHeaderButton)
        Me.GridPanel.Location = New System.Drawing.Point(10, 177)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(795, 330)
        Me.GridPanel.TabIndex = 71
        '
        'TotalPanel
        '
        Me.TotalPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalCaption)
        Me.TotalPanel.Controls.Add(Me.TotalValue)
        Me.TotalPanel.Location = New System.Drawing.Point(389, 299)
        Me.TotalPanel.Name = "Panel7"
        Me.TotalPanel.Size = New System.Drawing.Size(175, 18)
        Me.TotalPanel.TabIndex = 182
        '
        'TotalCaption
        '
        Me.TotalCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaption.Location = New System.Drawing.Point(13, 0)
        Me.TotalCaption.Name = "LblImporteT"
        Me.TotalCaption.Size = New System.Drawing.Size(67, 15)
        Me.TotalCaption.TabIndex = 180
        Me.TotalCaption.Text = "Importe"
        '
        'TotalValue
        '
        Me.TotalValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValue.Location = New System.Drawing.Point(77, 0)
        Me.TotalValue.Name = "LblImporteC"
        Me.TotalValue.Size = New System.Drawing.Size(83, 15)
        Me.TotalValue.TabIndex = 180
        Me.TotalValue.Text = "88888,88 €"
        Me.TotalValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValue.Value = New Decimal(New Integer() {8888888, 0, 0, 131072})
        Me.TotalValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValue.VerFechaLimite = New Date(1, 1, 1, 0, 0, 0, 0)
        Me.TotalValue.VerMoneda = True
        '
        'AdvancePanel
        '
        Me.AdvancePanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvancePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvancePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdvancePanel.Controls.Add(Me.AdvanceValue)
        Me.AdvancePanel.Controls.Add(Me.AdvanceCaption)
        Me.AdvancePanel.Location = New System.Drawing.Point(563, 299)
        Me.AdvancePanel.Name = "Panel6"
        Me.AdvancePanel.Size = New System.Drawing.Size(172, 18)
        Me.AdvancePanel.TabIndex = 181
        '
        'AdvanceValue
        '
        Me.AdvanceValue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvanceValue.Location = New System.Drawing.Point(85, 0)
        Me.AdvanceValue.Name = "LblACuentaC"
        Me.AdvanceValue.Size = New System.Drawing.Size(73, 15)
        Me.AdvanceValue.TabIndex = 182
        Me.AdvanceValue.Text = "8888,88 €"
        Me.AdvanceValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AdvanceValue.Value = New Decimal(New Integer() {888888, 0, 0, 131072})
        Me.AdvanceValue.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.AdvanceValue.VerFechaLimite = New Date(1, 1, 1, 0, 0, 0, 0)
        Me.AdvanceValue.VerMoneda = True
        '
        'AdvanceCaption
        '
        Me.AdvanceCaption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvanceCaption.Location = New System.Drawing.Point(13, 0)
        Me.AdvanceCaption.Name = "LblACuentaT"
        Me.AdvanceCaption.Size = New System.Drawing.Size(64, 15)
        Me.AdvanceCaption.TabIndex = 181
        Me.AdvanceCaption.Text = "A cuenta"
        '
        'LinesGrid
        '
        Me.LinesGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = False
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinesGrid.DisplayLayout.Appearance = Appearance5
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Descripción"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 164
        UltraGridColumn5.Header.Caption = "Uds"
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Width = 40
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 50
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.Caption = "Dto"
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Width = 40
        UltraGridColumn9.Header.Caption = "Total"
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Width = 50
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        Appearance6.FontData.BoldAsString = "True"
        UltraGridBand1.Override.RowAppearance = Appearance6
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 2
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 3
        UltraGridColumn18.Width = 270
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        UltraGridBand2.Indentation = 40
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.LinesGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.LinesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.LinesGrid.DisplayLayout.InterBandSpacing = 0
        Me.LinesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.LinesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.LinesGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.LinesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.LinesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.LinesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LinesGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance8.FontData.Name = "Arial"
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.FontData.Name = "Arial"
        Appearance9.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance9
        Me.LinesGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Me.LinesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.LinesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.LinesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.LinesGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.LinesGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.LinesGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.LinesGrid.Location = New System.Drawing.Point(389, 7)
        Me.LinesGrid.Name = "GridLineas"
        Me.LinesGrid.Size = New System.Drawing.Size(346, 293)
        Me.LinesGrid.TabIndex = 179
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "ReservaArticulos_Lineas"
        Me.LinesBindingSource.DataSource = Me.ReservationDataSet
        '
        'ReservationDataSet
        '
        Me.ReservationDataSet.DataSetName = "DsReservaArticulos"
        Me.ReservationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeadersGrid
        '
        Me.HeadersGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HeadersGrid.ArribaAbajo = False
        Me.HeadersGrid.AsignarLayoutEdicion = False
        Me.HeadersGrid.AsignarLayoutLectura = False
        Me.HeadersGrid.BloquearEdicion = False
        Me.HeadersGrid.DataSource = Me.HeadersBindingSource
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Black
        Me.HeadersGrid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.Caption = "Cliente"
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Width = 236
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 6
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 5
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        UltraGridBand3.Indentation = 0
        UltraGridColumn26.Header.VisiblePosition = 0
        UltraGridColumn27.Header.VisiblePosition = 1
        UltraGridColumn28.Header.VisiblePosition = 2
        UltraGridColumn29.Header.VisiblePosition = 3
        UltraGridColumn30.Header.VisiblePosition = 4
        UltraGridColumn31.Header.VisiblePosition = 5
        UltraGridColumn32.Header.VisiblePosition = 6
        UltraGridColumn33.Header.VisiblePosition = 8
        UltraGridColumn34.Header.VisiblePosition = 10
        UltraGridColumn35.Header.VisiblePosition = 7
        UltraGridColumn36.Header.VisiblePosition = 9
        UltraGridColumn37.Header.VisiblePosition = 11
        UltraGridColumn38.Header.VisiblePosition = 12
        UltraGridColumn39.Header.VisiblePosition = 13
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39})
        UltraGridColumn40.Header.VisiblePosition = 0
        UltraGridColumn41.Header.VisiblePosition = 1
        UltraGridColumn42.Header.VisiblePosition = 2
        UltraGridColumn43.Header.VisiblePosition = 3
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43})
        Me.HeadersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.HeadersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.HeadersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.HeadersGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HeadersGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False
        Me.HeadersGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.HeadersGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.HeadersGrid.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HeadersGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.HeadersGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.HeadersGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.HeadersGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.HeadersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.HeadersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HeadersGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HeadersGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Me.HeadersGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.HeadersGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.HeadersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.HeadersGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.HeadersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.HeadersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.HeadersGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.HeadersGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Me.HeadersGrid.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance17.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.HeadersGrid.DisplayLayout.Override.CellAppearance = Appearance17
        Me.HeadersGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.HeadersGrid.DisplayLayout.Override.CellPadding = 0
        Appearance18.BackColor = System.Drawing.SystemColors.Control
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        Me.HeadersGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Lavender
        Appearance19.BackColor2 = System.Drawing.Color.SlateGray
        Appearance19.ForeColor = System.Drawing.Color.Black
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Left
        Me.HeadersGrid.DisplayLayout.Override.HeaderAppearance = Appearance19
        Me.HeadersGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.Color.Azure
        Me.HeadersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.Lavender
        Appearance21.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.HeadersGrid.DisplayLayout.Override.RowAppearance = Appearance21
        Me.HeadersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.HeadersGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.HeadersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HeadersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.HeadersGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.HeadersGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.HeadersGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.HeadersGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.HeadersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.HeadersGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.HeadersGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.HeadersGrid.Location = New System.Drawing.Point(12, 8)
        Me.HeadersGrid.Name = "GridCabeceras"
        Me.HeadersGrid.Size = New System.Drawing.Size(306, 309)
        Me.HeadersGrid.TabIndex = 105
        '
        'HeadersBindingSource
        '
        Me.HeadersBindingSource.DataMember = "ReservaArticulos_Cabecera"
        Me.HeadersBindingSource.DataSource = Me.ReservationDataSet
        '
        'LastLineButton
        '
        Me.LastLineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Appearance23.BackColor2 = System.Drawing.Color.Transparent
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.LastLineButton.Appearance = Appearance23
        Me.LastLineButton.BackColor = System.Drawing.Color.Transparent
        Me.LastLineButton.ConHover = True
        Me.LastLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.LastLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.LastLineButton.Image = Nothing
        Me.LastLineButton.Location = New System.Drawing.Point(741, 277)
        Me.LastLineButton.Name = "BtnFinL"
        Me.LastLineButton.PressedAppearance = Appearance23
        Me.LastLineButton.Size = New System.Drawing.Size(40, 40)
        Me.LastLineButton.TabIndex = 105
        Me.LastLineButton.Text = Nothing
        Me.LastLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'FirstLineButton
        '
        Me.FirstLineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.BackColor2 = System.Drawing.Color.Transparent
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.FirstLineButton.Appearance = Appearance24
        Me.FirstLineButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstLineButton.ConHover = True
        Me.FirstLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.FirstLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.FirstLineButton.Image = Nothing
        Me.FirstLineButton.Location = New System.Drawing.Point(741, 7)
        Me.FirstLineButton.Name = "BtnInicioL"
        Me.FirstLineButton.PressedAppearance = Appearance24
        Me.FirstLineButton.Size = New System.Drawing.Size(40, 40)
        Me.FirstLineButton.TabIndex = 102
        Me.FirstLineButton.Text = Nothing
        Me.FirstLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'DownLineButton
        '
        Me.DownLineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Appearance25.BackColor2 = System.Drawing.Color.Transparent
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.DownLineButton.Appearance = Appearance25
        Me.DownLineButton.BackColor = System.Drawing.Color.Transparent
        Me.DownLineButton.ConHover = True
        Me.DownLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.DownLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.DownLineButton.Image = Nothing
        Me.DownLineButton.Location = New System.Drawing.Point(741, 231)
        Me.DownLineButton.Name = "BtnDownL"
        Me.DownLineButton.PressedAppearance = Appearance25
        Me.DownLineButton.Size = New System.Drawing.Size(40, 40)
        Me.DownLineButton.TabIndex = 104
        Me.DownLineButton.Text = Nothing
        Me.DownLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'UpLineButton
        '
        Me.UpLineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.BackColor2 = System.Drawing.Color.Transparent
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UpLineButton.Appearance = Appearance26
        Me.UpLineButton.BackColor = System.Drawing.Color.Transparent
        Me.UpLineButton.ConHover = True
        Me.UpLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.UpLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.UpLineButton.Image = Nothing
        Me.UpLineButton.Location = New System.Drawing.Point(741, 53)
        Me.UpLineButton.Name = "BtnUpL"
        Me.UpLineButton.PressedAppearance = Appearance26
        Me.UpLineButton.Size = New System.Drawing.Size(40, 40)
        Me.UpLineButton.TabIndex = 103
        Me.UpLineButton.Text = Nothing
        Me.UpLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'LastHeaderButton
        '
        Me.LastHeaderButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.BackColor2 = System.Drawing.Color.Transparent
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.LastHeaderButton.Appearance = Appearance27
        Me.LastHeaderButton.BackColor = System.Drawing.Color.Transparent
        Me.LastHeaderButton.ConHover = True
        Me.LastHeaderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LastHeaderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.LastHeaderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastHeaderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.LastHeaderButton.Image = Nothing
        Me.LastHeaderButton.Location = New System.Drawing.Point(324, 277)
        Me.LastHeaderButton.Name = "BtnFinC"
        Me.LastHeaderButton.PressedAppearance = Appearance27
        Me.LastHeaderButton.Size = New System.Drawing.Size(42, 40)
        Me.LastHeaderButton.TabIndex = 101
        Me.LastHeaderButton.Text = Nothing
        Me.LastHeaderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LastHeaderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'FirstHeaderButton
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Appearance28.BackColor2 = System.Drawing.Color.Transparent
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.FirstHeaderButton.Appearance = Appearance28
        Me.FirstHeaderButton.BackColor = System.Drawing.Color.Transparent
        Me.FirstHeaderButton.ConHover = True
        Me.FirstHeaderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FirstHeaderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.FirstHeaderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstHeaderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Inicio
        Me.FirstHeaderButton.Image = Nothing
        Me.FirstHeaderButton.Location = New System.Drawing.Point(324, 8)
        Me.FirstHeaderButton.Name = "BtnInicioC"
        Me.FirstHeaderButton.PressedAppearance = Appearance28
        Me.FirstHeaderButton.Size = New System.Drawing.Size(42, 40)
        Me.FirstHeaderButton.TabIndex = 98
        Me.FirstHeaderButton.Text = Nothing
        Me.FirstHeaderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FirstHeaderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Inicio
        '
        'DownHeaderButton
        '
        Me.DownHeaderButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Appearance29.BackColor2 = System.Drawing.Color.Transparent
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.DownHeaderButton.Appearance = Appearance29
        Me.DownHeaderButton.BackColor = System.Drawing.Color.Transparent
        Me.DownHeaderButton.ConHover = True
        Me.DownHeaderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownHeaderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.DownHeaderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownHeaderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Abajo
        Me.DownHeaderButton.Image = Nothing
        Me.DownHeaderButton.Location = New System.Drawing.Point(324, 231)
        Me.DownHeaderButton.Name = "BtnDownC"
        Me.DownHeaderButton.PressedAppearance = Appearance29
        Me.DownHeaderButton.Size = New System.Drawing.Size(42, 40)
        Me.DownHeaderButton.TabIndex = 100
        Me.DownHeaderButton.Text = Nothing
        Me.DownHeaderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownHeaderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Abajo
        '
        'UpHeaderButton
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.BackColor2 = System.Drawing.Color.Transparent
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UpHeaderButton.Appearance = Appearance30
        Me.UpHeaderButton.BackColor = System.Drawing.Color.Transparent
        Me.UpHeaderButton.ConHover = True
        Me.UpHeaderButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpHeaderButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.UpHeaderButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpHeaderButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Arriba
        Me.UpHeaderButton.Image = Nothing
        Me.UpHeaderButton.Location = New System.Drawing.Point(324, 54)
        Me.UpHeaderButton.Name = "BtnUpC"
        Me.UpHeaderButton.PressedAppearance = Appearance30
        Me.UpHeaderButton.Size = New System.Drawing.Size(42, 40)
        Me.UpHeaderButton.TabIndex = 99
        Me.UpHeaderButton.Text = Nothing
        Me.UpHeaderButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpHeaderButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Arriba
        '
        'ActionPanel
        '
        Me.ActionPanel.BackColor = System.Drawing.Color.White
        Me.ActionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActionPanel.Controls.Add(Me.DeleteReservationButton)
        Me.ActionPanel.Controls.Add(Me.PrintSummaryButton)
        Me.ActionPanel.Controls.Add(Me.PrintReceiptButton)
        Me.ActionPanel.Location = New System.Drawing.Point(615, 12)
        Me.ActionPanel.Name = "Panel4"
        Me.ActionPanel.Size = New System.Drawing.Size(190, 156)
        Me.ActionPanel.TabIndex = 72
        '
        'DeleteReservationButton
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.BackColor2 = System.Drawing.Color.Transparent
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.DeleteReservationButton.Appearance = Appearance31
        Me.DeleteReservationButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteReservationButton.ConHover = True
        Me.DeleteReservationButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteReservationButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.DeleteReservationButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteReservationButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeleteReservationButton.Image = Nothing
        Me.DeleteReservationButton.Location = New System.Drawing.Point(19, 109)
        Me.DeleteReservationButton.Name = "BtnBorrarReserva"
        Me.DeleteReservationButton.PressedAppearance = Appearance31
        Me.DeleteReservationButton.Size = New System.Drawing.Size(150, 31)
        Me.DeleteReservationButton.TabIndex = 178
        Me.DeleteReservationButton.Text = "Borrar Reserva"
        Me.DeleteReservationButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteReservationButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'PrintSummaryButton
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Appearance32.BackColor2 = System.Drawing.Color.Transparent
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.PrintSummaryButton.Appearance = Appearance32
        Me.PrintSummaryButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintSummaryButton.ConHover = True
        Me.PrintSummaryButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintSummaryButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.PrintSummaryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSummaryButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.PrintSummaryButton.Image = Nothing
        Me.PrintSummaryButton.Location = New System.Drawing.Point(19, 62)
        Me.PrintSummaryButton.Name = "BtnImprimirResumen"
        Me.PrintSummaryButton.PressedAppearance = Appearance32
        Me.PrintSummaryButton.Size = New System.Drawing.Size(150, 31)
        Me.PrintSummaryButton.TabIndex = 175
        Me.PrintSummaryButton.Text = "Resumen de Reservas"
        Me.PrintSummaryButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintSummaryButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ReservationSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 586)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvReservaArticulosConsultar"
        Me.ShowInTaskbar = False
        Me.Text = "CONSULTA Y SELECCIÓN DE RESERVAS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.SelectionPanel.ResumeLayout(False)
        Me.SelectionPanel.PerformLayout()
        Me.GridPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        Me.AdvancePanel.ResumeLayout(False)
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReservationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SelectionPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FilterButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EndDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents StartDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StartDateCaption As System.Windows.Forms.Label
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PrintReceiptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents LastHeaderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstHeaderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownHeaderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpHeaderButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LastLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FirstLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ActionPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintSummaryButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeadersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents HeadersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReservationDataSet As CapaDatos.DsReservaArticulos
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalCaption As System.Windows.Forms.Label
    Friend WithEvents TotalValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AdvancePanel As System.Windows.Forms.Panel
    Friend WithEvents AdvanceValue As CapaUtil.TellaNoLabelFormat
    Friend WithEvents AdvanceCaption As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnNombreCliente As CapaUtil.TellaNoBotonClick
    Friend WithEvents LblNombreCliente As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerCaption As System.Windows.Forms.Label
    Friend WithEvents CustomerCodeButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents DeleteReservationButton As CapaUtil.TellaNoBotonSinFoco
End Class
