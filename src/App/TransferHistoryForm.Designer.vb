<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferHistoryForm
#Region "Código generado por el Diseñador de Windows Forms "
    'Requerido por el Diseñador
    Private components As System.ComponentModel.IContainer
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Control_PGC", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tic_Barra")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tic_Mesa")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fac_Mesa")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fac_Alb")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fac_Rec")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remesas_Hos")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caja")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fac_Gestion")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cobros_Gestion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fac_Compras")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pagos_Compras")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.InitialTerminalLabel = New System.Windows.Forms.Label()
        Me.FinalTerminalLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FinalTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.InitialTerminalEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalDateEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FechaInicial = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SearchFinalTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchInitialTerminalButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchFinalDateButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchInitialDateButton = New CapaUtil.TellaNoBotonClick()
        Me.FinalTerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.InitialTerminalDescription = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ConfigData = New CapaDatos.DsConfigPGC()
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResultGrid = New CapaUtil.TellaNoGrid()
        Me.SalesTypeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ManagementOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ManagementOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.CancelButton)
        Me.PanelPie.Controls.Add(Me.Panel2)
        Me.PanelPie.Controls.Add(Me.SearchButton)
        Me.PanelPie.Controls.Add(Me.Panel1)
        Me.PanelPie.Location = New System.Drawing.Point(0, 557)
        Me.PanelPie.Size = New System.Drawing.Size(821, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel3)
        Me.PanelPpal.Controls.Add(Me.ResultGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(821, 626)
        Me.PanelPpal.Controls.SetChildIndex(Me.ResultGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel3, 0)
        '
        'InitialTerminalLabel
        '
        Me.InitialTerminalLabel.AutoSize = True
        Me.InitialTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalLabel.Location = New System.Drawing.Point(31, 28)
        Me.InitialTerminalLabel.Name = "LblTermIni"
        Me.InitialTerminalLabel.Size = New System.Drawing.Size(92, 15)
        Me.InitialTerminalLabel.TabIndex = 90
        Me.InitialTerminalLabel.Text = "Terminal Inicial"
        '
        'FinalTerminalLabel
        '
        Me.FinalTerminalLabel.AutoSize = True
        Me.FinalTerminalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalLabel.Location = New System.Drawing.Point(31, 67)
        Me.FinalTerminalLabel.Name = "LblTermFin"
        Me.FinalTerminalLabel.Size = New System.Drawing.Size(85, 15)
        Me.FinalTerminalLabel.TabIndex = 94
        Me.FinalTerminalLabel.Text = "Terminal Final"
        '
        'CancelButton
        '
        Me.CancelButton.Appearance = Appearance1
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cruz
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(531, 19)
        Me.CancelButton.Name = "btnCancelar"
        Me.CancelButton.PressedAppearance = Appearance1
        Me.CancelButton.Size = New System.Drawing.Size(132, 37)
        Me.CancelButton.TabIndex = 70
        Me.CancelButton.Text = "CANCELAR"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'SearchButton
        '
        Me.SearchButton.Appearance = Appearance49
        Me.SearchButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchButton.ConHover = True
        Me.SearchButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SearchButton.Image = Nothing
        Me.SearchButton.Location = New System.Drawing.Point(674, 19)
        Me.SearchButton.Name = "btnBuscar"
        Me.SearchButton.PressedAppearance = Appearance49
        Me.SearchButton.Size = New System.Drawing.Size(132, 37)
        Me.SearchButton.TabIndex = 69
        Me.SearchButton.Text = "BUSCAR"
        Me.SearchButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SearchButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'FinalTerminalEditor
        '
        Me.FinalTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTerminalEditor.Location = New System.Drawing.Point(136, 63)
        Me.FinalTerminalEditor.MaxLength = 5
        Me.FinalTerminalEditor.Name = "TermFinal"
        Me.FinalTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.FinalTerminalEditor.TabIndex = 108
        '
        'InitialTerminalEditor
        '
        Me.InitialTerminalEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTerminalEditor.Location = New System.Drawing.Point(136, 24)
        Me.InitialTerminalEditor.MaxLength = 5
        Me.InitialTerminalEditor.Name = "TermInicial"
        Me.InitialTerminalEditor.Size = New System.Drawing.Size(62, 22)
        Me.InitialTerminalEditor.TabIndex = 107
        '
        'FinalDateEditor
        '
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateEditor.Location = New System.Drawing.Point(660, 63)
        Me.FinalDateEditor.MaxLength = 10
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(77, 22)
        Me.FinalDateEditor.TabIndex = 106
        '
        'FechaInicial
        '
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaInicial.Location = New System.Drawing.Point(660, 24)
        Me.FechaInicial.MaxLength = 10
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(77, 22)
        Me.FechaInicial.TabIndex = 105
        '
        'SearchFinalTerminalButton
        '
        Me.SearchFinalTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchFinalTerminalButton.CausesValidation = False
        Me.SearchFinalTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchFinalTerminalButton.Location = New System.Drawing.Point(204, 63)
        Me.SearchFinalTerminalButton.Name = "BuscarTermFinal"
        Me.SearchFinalTerminalButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchFinalTerminalButton.TabIndex = 104
        Me.SearchFinalTerminalButton.TabStop = False
        Me.SearchFinalTerminalButton.Text = ". . ."
        Me.SearchFinalTerminalButton.UseVisualStyleBackColor = True
        '
        'SearchInitialTerminalButton
        '
        Me.SearchInitialTerminalButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchInitialTerminalButton.CausesValidation = False
        Me.SearchInitialTerminalButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInitialTerminalButton.Location = New System.Drawing.Point(204, 24)
        Me.SearchInitialTerminalButton.Name = "BurcarTermInicial"
        Me.SearchInitialTerminalButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchInitialTerminalButton.TabIndex = 103
        Me.SearchInitialTerminalButton.TabStop = False
        Me.SearchInitialTerminalButton.Text = ". . ."
        Me.SearchInitialTerminalButton.UseVisualStyleBackColor = True
        '
        'SearchFinalDateButton
        '
        Me.SearchFinalDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchFinalDateButton.CausesValidation = False
        Me.SearchFinalDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchFinalDateButton.Location = New System.Drawing.Point(743, 63)
        Me.SearchFinalDateButton.Name = "BuscarFecFinal"
        Me.SearchFinalDateButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchFinalDateButton.TabIndex = 102
        Me.SearchFinalDateButton.TabStop = False
        Me.SearchFinalDateButton.Text = ". . ."
        Me.SearchFinalDateButton.UseVisualStyleBackColor = True
        '
        'SearchInitialDateButton
        '
        Me.SearchInitialDateButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchInitialDateButton.CausesValidation = False
        Me.SearchInitialDateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchInitialDateButton.Location = New System.Drawing.Point(743, 24)
        Me.SearchInitialDateButton.Name = "BuscarFecInicial"
        Me.SearchInitialDateButton.Size = New System.Drawing.Size(35, 22)
        Me.SearchInitialDateButton.TabIndex = 101
        Me.SearchInitialDateButton.TabStop = False
        Me.SearchInitialDateButton.Text = ". . ."
        Me.SearchInitialDateButton.UseVisualStyleBackColor = True
        '
        'FinalTerminalDescription
        '
        Me.FinalTerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalTerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalTerminalDescription.Location = New System.Drawing.Point(245, 63)
        Me.FinalTerminalDescription.Name = "DescTermFinal"
        Me.FinalTerminalDescription.Size = New System.Drawing.Size(303, 22)
        Me.FinalTerminalDescription.TabIndex = 95
        Me.FinalTerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FinalTerminalDescription.Value = Nothing
        Me.FinalTerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'InitialTerminalDescription
        '
        Me.InitialTerminalDescription.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialTerminalDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialTerminalDescription.Location = New System.Drawing.Point(245, 24)
        Me.InitialTerminalDescription.Name = "DescTermInicial"
        Me.InitialTerminalDescription.Size = New System.Drawing.Size(303, 22)
        Me.InitialTerminalDescription.TabIndex = 91
        Me.InitialTerminalDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InitialTerminalDescription.Value = Nothing
        Me.InitialTerminalDescription.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(568, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fecha Final"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(568, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Fecha Inicial"
        '
        'ConfigData
        '
        Me.ConfigData.DataSetName = "DsConfigPGC"
        Me.ConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "Control_PGC"
        Me.GridBindingSource.DataSource = Me.ConfigData
        '
        'ResultGrid
        '
        Me.ResultGrid.ArribaAbajo = False
        Me.ResultGrid.AsignarLayoutEdicion = False
        Me.ResultGrid.AsignarLayoutLectura = True
        Me.ResultGrid.BloquearEdicion = False
        Me.ResultGrid.DataSource = Me.GridBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14})
        Me.ResultGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ResultGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ResultGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.ResultGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ResultGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.ResultGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Me.ResultGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Me.ResultGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance6.BackColor = System.Drawing.Color.SlateGray
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.White
        Me.ResultGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance6
        Me.ResultGrid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ResultGrid.Location = New System.Drawing.Point(6, 118)
        Me.ResultGrid.Name = "Grid"
        Me.ResultGrid.Size = New System.Drawing.Size(808, 434)
        Me.ResultGrid.TabIndex = 72
        '
        'SalesTypeOptions
        '
        Me.SalesTypeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.SalesTypeOptions.CheckedIndex = 0
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.FontData.Name = "Arial"
        Appearance7.FontData.SizeInPoints = 12.0!
        Appearance7.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Center
        Me.SalesTypeOptions.ItemAppearance = Appearance7
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Center
        ValueListItem1.Appearance = Appearance8
        ValueListItem1.DataValue = CType(1, Short)
        ValueListItem1.DisplayText = "Ventas"
        ValueListItem2.DataValue = CType(2, Short)
        ValueListItem2.DisplayText = "Compras"
        Me.SalesTypeOptions.Items.Add(ValueListItem1)
        Me.SalesTypeOptions.Items.Add(ValueListItem2)
        Me.SalesTypeOptions.ItemSpacingHorizontal = 3
        Me.SalesTypeOptions.ItemSpacingVertical = 10
        Me.SalesTypeOptions.Location = New System.Drawing.Point(31, 4)
        Me.SalesTypeOptions.Name = "Opcion"
        Me.SalesTypeOptions.Size = New System.Drawing.Size(212, 26)
        Me.SalesTypeOptions.TabIndex = 73
        Me.SalesTypeOptions.Text = "Ventas"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SalesTypeOptions)
        Me.Panel1.Location = New System.Drawing.Point(11, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(345, 36)
        Me.Panel1.TabIndex = 74
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ManagementOptions)
        Me.Panel2.Location = New System.Drawing.Point(11, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(345, 36)
        Me.Panel2.TabIndex = 75
        '
        'ManagementOptions
        '
        Me.ManagementOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ManagementOptions.CheckedIndex = 0
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 12.0!
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Center
        Me.ManagementOptions.ItemAppearance = Appearance9
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Center
        ValueListItem3.Appearance = Appearance10
        ValueListItem3.DataValue = CType(1, Short)
        ValueListItem3.DisplayText = "Ventas TPV"
        ValueListItem4.DataValue = CType(2, Short)
        ValueListItem4.DisplayText = "Compras"
        ValueListItem5.DataValue = CType(3, Short)
        ValueListItem5.DisplayText = "Gestión"
        Me.ManagementOptions.Items.Add(ValueListItem3)
        Me.ManagementOptions.Items.Add(ValueListItem4)
        Me.ManagementOptions.Items.Add(ValueListItem5)
        Me.ManagementOptions.ItemSpacingHorizontal = 3
        Me.ManagementOptions.ItemSpacingVertical = 10
        Me.ManagementOptions.Location = New System.Drawing.Point(3, 4)
        Me.ManagementOptions.Name = "OpcionGes"
        Me.ManagementOptions.Size = New System.Drawing.Size(338, 26)
        Me.ManagementOptions.TabIndex = 73
        Me.ManagementOptions.Text = "Ventas TPV"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.FinalTerminalEditor)
        Me.Panel3.Controls.Add(Me.InitialTerminalLabel)
        Me.Panel3.Controls.Add(Me.InitialTerminalEditor)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.FinalDateEditor)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.FechaInicial)
        Me.Panel3.Controls.Add(Me.InitialTerminalDescription)
        Me.Panel3.Controls.Add(Me.SearchFinalTerminalButton)
        Me.Panel3.Controls.Add(Me.FinalTerminalLabel)
        Me.Panel3.Controls.Add(Me.SearchInitialTerminalButton)
        Me.Panel3.Controls.Add(Me.FinalTerminalDescription)
        Me.Panel3.Controls.Add(Me.SearchFinalDateButton)
        Me.Panel3.Controls.Add(Me.SearchInitialDateButton)
        Me.Panel3.Location = New System.Drawing.Point(6, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(808, 108)
        Me.Panel3.TabIndex = 73
        '
        'TransferHistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 626)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormControlPGC"
        Me.ShowInTaskbar = False
        Me.Text = "HISTÓRICO TRASPASOS CONTABILIDAD"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.FinalTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialTerminalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ManagementOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend Shadows WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ConfigData As CapaDatos.DsConfigPGC
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResultGrid As CapaUtil.TellaNoGrid
    Friend WithEvents FinalTerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialTerminalDescription As CapaUtil.TellaNoLabelFormat
    Friend WithEvents InitialTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents FinalTerminalLabel As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FechaInicial As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents SalesTypeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FinalTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents InitialTerminalEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ManagementOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SearchFinalDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchInitialDateButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchFinalTerminalButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchInitialTerminalButton As CapaUtil.TellaNoBotonClick
#End Region
End Class
