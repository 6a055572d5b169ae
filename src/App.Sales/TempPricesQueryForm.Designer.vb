<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class TempPricesQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Precios_Temporales", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio1")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio2")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio3")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio4")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio5")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TarifasGestion")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreciosPactados")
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
        Me.PanelGrid = New System.Windows.Forms.Panel()
        Me.ManagementPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TariffsLabel = New System.Windows.Forms.Label()
        Me.AgreedPricesLabel = New System.Windows.Forms.Label()
        Me.PosPricesPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Price1Label = New System.Windows.Forms.Label()
        Me.Price4Label = New System.Windows.Forms.Label()
        Me.Price2Label = New System.Windows.Forms.Label()
        Me.Price5Label = New System.Windows.Forms.Label()
        Me.Price3Label = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.PricesGrid = New CapaUtil.TellaNoGrid()
        Me.PricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempPricesDataSet = New CapaDatos.DsPreciosTemporales()
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.FinishButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdatePricesButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.PanelGrid.SuspendLayout()
        Me.ManagementPanel.SuspendLayout()
        Me.PosPricesPanel.SuspendLayout()
        CType(Me.PricesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempPricesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.UpdatePricesButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 538)
        Me.PanelPie.Size = New System.Drawing.Size(505, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.PanelGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(505, 607)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PanelGrid
        '
        Me.PanelGrid.BackColor = System.Drawing.Color.White
        Me.PanelGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelGrid.Controls.Add(Me.ManagementPanel)
        Me.PanelGrid.Controls.Add(Me.PosPricesPanel)
        Me.PanelGrid.Controls.Add(Me.NoteLabel)
        Me.PanelGrid.Controls.Add(Me.PricesGrid)
        Me.PanelGrid.Controls.Add(Me.DownButton)
        Me.PanelGrid.Controls.Add(Me.FinishButton)
        Me.PanelGrid.Controls.Add(Me.UpButton)
        Me.PanelGrid.Controls.Add(Me.HomeButton)
        Me.PanelGrid.Location = New System.Drawing.Point(8, 12)
        Me.PanelGrid.Name = "PanelGrid"
        Me.PanelGrid.Size = New System.Drawing.Size(491, 518)
        Me.PanelGrid.TabIndex = 37
        '
        'PanelGestion
        '
        Me.ManagementPanel.Controls.Add(Me.Label3)
        Me.ManagementPanel.Controls.Add(Me.TariffsLabel)
        Me.ManagementPanel.Controls.Add(Me.AgreedPricesLabel)
        Me.ManagementPanel.Location = New System.Drawing.Point(10, 418)
        Me.ManagementPanel.Name = "PanelGestion"
        Me.ManagementPanel.Size = New System.Drawing.Size(468, 79)
        Me.ManagementPanel.TabIndex = 147
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 15)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "Precios de Gestión"
        '
        'LblTarifas
        '
        Me.TariffsLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TariffsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TariffsLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TariffsLabel.ForeColor = System.Drawing.Color.Black
        Me.TariffsLabel.Location = New System.Drawing.Point(194, 10)
        Me.TariffsLabel.Name = "LblTarifas"
        Me.TariffsLabel.Size = New System.Drawing.Size(142, 25)
        Me.TariffsLabel.TabIndex = 137
        Me.TariffsLabel.Text = "Tarifas de Artículos"
        Me.TariffsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPactados
        '
        Me.AgreedPricesLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AgreedPricesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgreedPricesLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreedPricesLabel.ForeColor = System.Drawing.Color.Black
        Me.AgreedPricesLabel.Location = New System.Drawing.Point(194, 44)
        Me.AgreedPricesLabel.Name = "LblPactados"
        Me.AgreedPricesLabel.Size = New System.Drawing.Size(142, 25)
        Me.AgreedPricesLabel.TabIndex = 138
        Me.AgreedPricesLabel.Text = "Precios Pactados"
        Me.AgreedPricesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelPreciosTPV
        '
        Me.PosPricesPanel.Controls.Add(Me.Label2)
        Me.PosPricesPanel.Controls.Add(Me.Price1Label)
        Me.PosPricesPanel.Controls.Add(Me.Price4Label)
        Me.PosPricesPanel.Controls.Add(Me.Price2Label)
        Me.PosPricesPanel.Controls.Add(Me.Price5Label)
        Me.PosPricesPanel.Controls.Add(Me.Price3Label)
        Me.PosPricesPanel.Location = New System.Drawing.Point(10, 363)
        Me.PosPricesPanel.Name = "PanelPreciosTPV"
        Me.PosPricesPanel.Size = New System.Drawing.Size(468, 49)
        Me.PosPricesPanel.TabIndex = 146
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 15)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "Precios de Venta del TPV"
        '
        'LblPrecio1
        '
        Me.Price1Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price1Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price1Label.ForeColor = System.Drawing.Color.DimGray
        Me.Price1Label.Location = New System.Drawing.Point(194, 12)
        Me.Price1Label.Name = "LblPrecio1"
        Me.Price1Label.Size = New System.Drawing.Size(38, 25)
        Me.Price1Label.TabIndex = 137
        Me.Price1Label.Text = "1"
        Me.Price1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrecio4
        '
        Me.Price4Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price4Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price4Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price4Label.ForeColor = System.Drawing.Color.Black
        Me.Price4Label.Location = New System.Drawing.Point(350, 12)
        Me.Price4Label.Name = "LblPrecio4"
        Me.Price4Label.Size = New System.Drawing.Size(38, 25)
        Me.Price4Label.TabIndex = 140
        Me.Price4Label.Text = "4"
        Me.Price4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrecio2
        '
        Me.Price2Label.BackColor = System.Drawing.Color.Lime
        Me.Price2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price2Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price2Label.ForeColor = System.Drawing.Color.Black
        Me.Price2Label.Location = New System.Drawing.Point(246, 12)
        Me.Price2Label.Name = "LblPrecio2"
        Me.Price2Label.Size = New System.Drawing.Size(38, 25)
        Me.Price2Label.TabIndex = 138
        Me.Price2Label.Text = "2"
        Me.Price2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrecio5
        '
        Me.Price5Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Price5Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price5Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price5Label.ForeColor = System.Drawing.Color.Black
        Me.Price5Label.Location = New System.Drawing.Point(402, 12)
        Me.Price5Label.Name = "LblPrecio5"
        Me.Price5Label.Size = New System.Drawing.Size(38, 25)
        Me.Price5Label.TabIndex = 139
        Me.Price5Label.Text = "5"
        Me.Price5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrecio3
        '
        Me.Price3Label.BackColor = System.Drawing.Color.LightGray
        Me.Price3Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Price3Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Price3Label.ForeColor = System.Drawing.Color.Black
        Me.Price3Label.Location = New System.Drawing.Point(298, 12)
        Me.Price3Label.Name = "LblPrecio3"
        Me.Price3Label.Size = New System.Drawing.Size(38, 25)
        Me.Price3Label.TabIndex = 141
        Me.Price3Label.Text = "3"
        Me.Price3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Navy
        Me.NoteLabel.Location = New System.Drawing.Point(7, 340)
        Me.NoteLabel.Name = "Label1"
        Me.NoteLabel.Size = New System.Drawing.Size(383, 15)
        Me.NoteLabel.TabIndex = 82
        Me.NoteLabel.Text = "Los precios temporales afectan a las siguientes tarifas de precios"
        '
        'Grid
        '
        Me.PricesGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PricesGrid.ArribaAbajo = False
        Me.PricesGrid.AsignarLayoutEdicion = False
        Me.PricesGrid.AsignarLayoutLectura = False
        Me.PricesGrid.BloquearEdicion = False
        Me.PricesGrid.DataSource = Me.PricesBindingSource
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.PricesGrid.DisplayLayout.Appearance = Appearance13
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn2.Header.VisiblePosition = 0
        UltraGridColumn3.Header.VisiblePosition = 7
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.PricesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.PricesGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.PricesGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Me.PricesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PricesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.PricesGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PricesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PricesGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.PricesGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.PricesGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.PricesGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer))
        Appearance3.FontData.Name = "Arial"
        Me.PricesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.FontData.Name = "Arial"
        Me.PricesGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Me.PricesGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.PricesGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.PricesGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.PricesGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PricesGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.PricesGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.PricesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PricesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.PricesGrid.Location = New System.Drawing.Point(10, 8)
        Me.PricesGrid.Name = "Grid"
        Me.PricesGrid.Size = New System.Drawing.Size(421, 318)
        Me.PricesGrid.TabIndex = 81
        '
        'BindingSource1
        '
        Me.PricesBindingSource.DataMember = "Precios_Temporales"
        Me.PricesBindingSource.DataSource = Me.TempPricesDataSet
        '
        'DsPreciosTemporales1
        '
        Me.TempPricesDataSet.DataSetName = "DsPreciosTemporales"
        Me.TempPricesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnDown
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance6
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(437, 230)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance6
        Me.DownButton.Size = New System.Drawing.Size(45, 45)
        Me.DownButton.TabIndex = 81
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnFin
        '
        Me.FinishButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinishButton.Appearance = Appearance7
        Me.FinishButton.BackColor = System.Drawing.Color.Transparent
        Me.FinishButton.ConHover = True
        Me.FinishButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FinishButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.FinishButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Siguiente
        Me.FinishButton.Image = Nothing
        Me.FinishButton.Location = New System.Drawing.Point(437, 281)
        Me.FinishButton.Name = "BtnFin"
        Me.FinishButton.PressedAppearance = Appearance7
        Me.FinishButton.Size = New System.Drawing.Size(45, 45)
        Me.FinishButton.TabIndex = 80
        Me.FinishButton.Text = Nothing
        Me.FinishButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FinishButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'BtnUp
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance8
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(437, 59)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance8
        Me.UpButton.Size = New System.Drawing.Size(45, 45)
        Me.UpButton.TabIndex = 78
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'BtnInicio
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance9
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Transparente
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anterior
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(437, 8)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance9
        Me.HomeButton.Size = New System.Drawing.Size(45, 45)
        Me.HomeButton.TabIndex = 77
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'Grabar
        '
        Me.UpdatePricesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdatePricesButton.Appearance = Appearance10
        Me.UpdatePricesButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdatePricesButton.ConHover = True
        Me.UpdatePricesButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdatePricesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdatePricesButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.UpdatePricesButton.Image = Nothing
        Me.UpdatePricesButton.Location = New System.Drawing.Point(38, 12)
        Me.UpdatePricesButton.Name = "Grabar"
        Me.UpdatePricesButton.PressedAppearance = Appearance10
        Me.UpdatePricesButton.Size = New System.Drawing.Size(126, 42)
        Me.UpdatePricesButton.TabIndex = 63
        Me.UpdatePricesButton.Text = "Actualizar Precios"
        Me.UpdatePricesButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdatePricesButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'BtnSalir
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance11
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(338, 12)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance11
        Me.ExitButton.Size = New System.Drawing.Size(126, 42)
        Me.ExitButton.TabIndex = 62
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'FormTpvPreciosTempConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 607)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvPreciosTempConsulta"
        Me.ShowInTaskbar = False
        Me.Text = "RELACIÓN DE PRECIOS TEMPORALES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelGrid.ResumeLayout(False)
        Me.PanelGrid.PerformLayout()
        Me.ManagementPanel.ResumeLayout(False)
        Me.ManagementPanel.PerformLayout()
        Me.PosPricesPanel.ResumeLayout(False)
        Me.PosPricesPanel.PerformLayout()
        CType(Me.PricesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempPricesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelGrid As System.Windows.Forms.Panel
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinishButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PricesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents PricesBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents TempPricesDataSet As CapaDatos.DsPreciosTemporales
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents Price1Label As Label
    Friend WithEvents Price2Label As Label
    Friend WithEvents Price3Label As Label
    Friend WithEvents Price5Label As Label
    Friend WithEvents Price4Label As Label
    Friend WithEvents PosPricesPanel As Panel
    Friend WithEvents ManagementPanel As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents TariffsLabel As Label
    Friend WithEvents AgreedPricesLabel As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents UpdatePricesButton As CapaUtil.TellaNoBotonSinFoco
End Class
