<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FiscalEventsViewerForm
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CFCoreTaxEventRegistry", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SellerNIF")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OwnerID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstallationID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TestMode")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EventType")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateTimeZone")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("XmlZipRegistry")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hash")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExternalSync")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FCR")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenerationDateTime")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SyncID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha4 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Me.TaxEventGrid = New CapaUtil.TellaNoGrid
        Me.GridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiscalCoreDataSet = New CapaDatos.DsControlFiscalCore
        Me.BarcodeGenerator = New AbcnetDualLib.AbcnetDual(Me.components)
        Me.BottomPanel = New System.Windows.Forms.Panel
        Me.ExitButton = New CapaRecursos.BotonNaranja
        Me.StartDateSelector = New CapaUtil.TellaNoEditorFecha
        Me.XmlViewerButton = New System.Windows.Forms.Button
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.EndDateSelector = New CapaUtil.TellaNoEditorFecha
        Me.ArrowLabel = New System.Windows.Forms.Label
        Me.NifFilterCombo = New CapaUtil.TellaNoEditorCombo
        Me.EndDateFilter = New CapaUtil.TellaNoEditorFecha
        Me.StartDateFilter = New CapaUtil.TellaNoEditorFecha
        Me.ChainArrowLabel = New System.Windows.Forms.Label
        Me.FingerprintIntegrityCheck = New System.Windows.Forms.CheckBox
        Me.SignatureIntegrityCheck = New System.Windows.Forms.CheckBox
        Me.ChainTraceCheck = New System.Windows.Forms.CheckBox
        Me.DateTraceCheck = New System.Windows.Forms.CheckBox
        Me.ExportBillingButton = New System.Windows.Forms.Button
        Me.ExportEventsButton = New System.Windows.Forms.Button
        Me.EventAnomalyButton = New System.Windows.Forms.Button
        Me.BillingAnomalyButton = New System.Windows.Forms.Button
        Me.OwnSifOnlyCheck = New System.Windows.Forms.CheckBox
        Me.PanelPpal.SuspendLayout()
        CType(Me.TaxEventGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        CType(Me.StartDateSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifFilterCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.OwnSifOnlyCheck)
        Me.PanelPpal.Controls.Add(Me.EventAnomalyButton)
        Me.PanelPpal.Controls.Add(Me.BillingAnomalyButton)
        Me.PanelPpal.Controls.Add(Me.ExportEventsButton)
        Me.PanelPpal.Controls.Add(Me.ExportBillingButton)
        Me.PanelPpal.Controls.Add(Me.DateTraceCheck)
        Me.PanelPpal.Controls.Add(Me.ChainTraceCheck)
        Me.PanelPpal.Controls.Add(Me.SignatureIntegrityCheck)
        Me.PanelPpal.Controls.Add(Me.FingerprintIntegrityCheck)
        Me.PanelPpal.Controls.Add(Me.EndDateFilter)
        Me.PanelPpal.Controls.Add(Me.StartDateFilter)
        Me.PanelPpal.Controls.Add(Me.ChainArrowLabel)
        Me.PanelPpal.Controls.Add(Me.NifFilterCombo)
        Me.PanelPpal.Controls.Add(Me.EndDateSelector)
        Me.PanelPpal.Controls.Add(Me.RefreshButton)
        Me.PanelPpal.Controls.Add(Me.XmlViewerButton)
        Me.PanelPpal.Controls.Add(Me.StartDateSelector)
        Me.PanelPpal.Controls.Add(Me.TaxEventGrid)
        Me.PanelPpal.Controls.Add(Me.BottomPanel)
        Me.PanelPpal.Controls.Add(Me.ArrowLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(1062, 547)
        '
        'TaxEventGrid
        '
        Me.TaxEventGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TaxEventGrid.ArribaAbajo = False
        Me.TaxEventGrid.AsignarLayoutEdicion = True
        Me.TaxEventGrid.AsignarLayoutLectura = False
        Me.TaxEventGrid.BloquearEdicion = False
        Me.TaxEventGrid.DataSource = Me.GridBindingSource
        Appearance1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxEventGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13})
        Me.TaxEventGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TaxEventGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TaxEventGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.TaxEventGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.TaxEventGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Synchronized
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TaxEventGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TaxEventGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TaxEventGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TaxEventGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TaxEventGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.TaxEventGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.TaxEventGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxEventGrid.Location = New System.Drawing.Point(9, 64)
        Me.TaxEventGrid.Name = "GridTaxEventRegistry"
        Me.TaxEventGrid.Size = New System.Drawing.Size(1042, 293)
        Me.TaxEventGrid.TabIndex = 410
        '
        'GridBindingSource
        '
        Me.GridBindingSource.DataMember = "CFCoreTaxEventRegistry"
        Me.GridBindingSource.DataSource = Me.FiscalCoreDataSet
        '
        'FiscalCoreDataSet
        '
        Me.FiscalCoreDataSet.DataSetName = "DsControlFiscalCore"
        Me.FiscalCoreDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarcodeGenerator
        '
        Me.BarcodeGenerator.AspectFlag = 0
        Me.BarcodeGenerator.AutoCheckdigit = False
        Me.BarcodeGenerator.AzFlag = False
        Me.BarcodeGenerator.AzMenu = False
        Me.BarcodeGenerator.AzRvideo = False
        Me.BarcodeGenerator.BackColor = System.Drawing.Color.White
        Me.BarcodeGenerator.BarcodeHeight = 16.0!
        Me.BarcodeGenerator.BarcodeWidth = 36.0!
        Me.BarcodeGenerator.BarRatio = 2.5!
        Me.BarcodeGenerator.BearerSize = 0.0!
        Me.BarcodeGenerator.BorderWidth = 0.0!
        Me.BarcodeGenerator.BothBearers = False
        Me.BarcodeGenerator.ByteNumber = 0
        Me.BarcodeGenerator.Caption = "123"
        Me.BarcodeGenerator.CCData = "991234-abcd"
        Me.BarcodeGenerator.CodeType = AbcnetDualLib.AbcnetDual.bCode.eQRCode
        Me.BarcodeGenerator.CodeTypeValue = 86
        Me.BarcodeGenerator.Columns = 0
        Me.BarcodeGenerator.DefResolution = 96
        Me.BarcodeGenerator.DeutschePost = False
        Me.BarcodeGenerator.EPScorrection = 1
        Me.BarcodeGenerator.EPSPreview = 0
        Me.BarcodeGenerator.ErrorCode = 0
        Me.BarcodeGenerator.Esc = ""
        Me.BarcodeGenerator.ExtendBearers = False
        Me.BarcodeGenerator.Extra1 = False
        Me.BarcodeGenerator.Extra2 = False
        Me.BarcodeGenerator.Flag = False
        Me.BarcodeGenerator.FlagEncoding = Nothing
        Me.BarcodeGenerator.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.BarcodeGenerator.ForeColor = System.Drawing.Color.Black
        Me.BarcodeGenerator.GS1_Flag = False
        Me.BarcodeGenerator.ImageHeight = 16.0!
        Me.BarcodeGenerator.ImageWidth = 36.0!
        Me.BarcodeGenerator.Indicators = False
        Me.BarcodeGenerator.LinData = "3312345678903"
        Me.BarcodeGenerator.MarginSize = 0.0!
        Me.BarcodeGenerator.Mirror = False
        Me.BarcodeGenerator.Orientation = 0
        Me.BarcodeGenerator.PairsPerRow = 0
        Me.BarcodeGenerator.PostFlag = False
        Me.BarcodeGenerator.Reduction = 0.0!
        Me.BarcodeGenerator.SecurityLevel = 0
        Me.BarcodeGenerator.ShowCheckdigit = False
        Me.BarcodeGenerator.ShowText = True
        Me.BarcodeGenerator.StartMode = 0
        Me.BarcodeGenerator.Status = ""
        Me.BarcodeGenerator.String2 = ""
        Me.BarcodeGenerator.TextAlign = System.Drawing.StringAlignment.Center
        Me.BarcodeGenerator.Unit = System.Drawing.GraphicsUnit.Millimeter
        Me.BarcodeGenerator.Xunit = 20.0!
        Me.BarcodeGenerator.Ymultiplier = 3.0!
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BottomPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomPanel.Controls.Add(Me.ExitButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 477)
        Me.BottomPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomPanel.Name = "PanelPie"
        Me.BottomPanel.Size = New System.Drawing.Size(1062, 70)
        Me.BottomPanel.TabIndex = 1
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(915, 15)
        Me.ExitButton.Name = "BotonSalir"
        Me.ExitButton.Size = New System.Drawing.Size(133, 39)
        Me.ExitButton.TabIndex = 84
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartDateSelector
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateSelector.Appearance = Appearance11
        Me.StartDateSelector.DataFilter = zFiltroGridFecha1
        Me.StartDateSelector.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSelector.Location = New System.Drawing.Point(414, 13)
        Me.StartDateSelector.Name = "SelectorFechaIni"
        Me.StartDateSelector.Size = New System.Drawing.Size(120, 27)
        Me.StartDateSelector.TabIndex = 412
        '
        'XmlViewerButton
        '
        Me.XmlViewerButton.Location = New System.Drawing.Point(802, 11)
        Me.XmlViewerButton.Name = "btnVisorXML"
        Me.XmlViewerButton.Size = New System.Drawing.Size(118, 30)
        Me.XmlViewerButton.TabIndex = 413
        Me.XmlViewerButton.Text = "Ver XML"
        Me.XmlViewerButton.UseVisualStyleBackColor = True
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(680, 11)
        Me.RefreshButton.Name = "btnRefresh"
        Me.RefreshButton.Size = New System.Drawing.Size(118, 30)
        Me.RefreshButton.TabIndex = 415
        Me.RefreshButton.Text = "Refrescar"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'EndDateSelector
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateSelector.Appearance = Appearance12
        Me.EndDateSelector.DataFilter = zFiltroGridFecha2
        Me.EndDateSelector.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSelector.Location = New System.Drawing.Point(555, 13)
        Me.EndDateSelector.Name = "SelectorFechaFin"
        Me.EndDateSelector.Size = New System.Drawing.Size(120, 27)
        Me.EndDateSelector.TabIndex = 420
        '
        'ArrowLabel
        '
        Me.ArrowLabel.AutoSize = True
        Me.ArrowLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowLabel.Location = New System.Drawing.Point(532, 14)
        Me.ArrowLabel.Name = "lblFlecha"
        Me.ArrowLabel.Size = New System.Drawing.Size(27, 24)
        Me.ArrowLabel.TabIndex = 421
        Me.ArrowLabel.Text = "🢂"
        '
        'NifFilterCombo
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Me.NifFilterCombo.Appearance = Appearance13
        Me.NifFilterCombo.BackColor = System.Drawing.Color.White
        Me.NifFilterCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifFilterCombo.Location = New System.Drawing.Point(13, 14)
        Me.NifFilterCombo.Name = "FiltroNIF"
        Me.NifFilterCombo.Size = New System.Drawing.Size(383, 24)
        Me.NifFilterCombo.TabIndex = 422
        '
        'EndDateFilter
        '
        Me.EndDateFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateFilter.Appearance = Appearance14
        Me.EndDateFilter.DataFilter = zFiltroGridFecha3
        Me.EndDateFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateFilter.Location = New System.Drawing.Point(150, 363)
        Me.EndDateFilter.Name = "UtilFechaFin"
        Me.EndDateFilter.Size = New System.Drawing.Size(106, 22)
        Me.EndDateFilter.TabIndex = 424
        '
        'StartDateFilter
        '
        Me.StartDateFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateFilter.Appearance = Appearance15
        Me.StartDateFilter.DataFilter = zFiltroGridFecha4
        Me.StartDateFilter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateFilter.Location = New System.Drawing.Point(9, 363)
        Me.StartDateFilter.Name = "UtilFechaIni"
        Me.StartDateFilter.Size = New System.Drawing.Size(106, 22)
        Me.StartDateFilter.TabIndex = 423
        '
        'ChainArrowLabel
        '
        Me.ChainArrowLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChainArrowLabel.AutoSize = True
        Me.ChainArrowLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChainArrowLabel.Location = New System.Drawing.Point(120, 362)
        Me.ChainArrowLabel.Name = "Label1"
        Me.ChainArrowLabel.Size = New System.Drawing.Size(27, 24)
        Me.ChainArrowLabel.TabIndex = 425
        Me.ChainArrowLabel.Text = "🢂"
        '
        'SignatureIntegrityCheck
        '
        Me.SignatureIntegrityCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SignatureIntegrityCheck.AutoSize = True
        Me.SignatureIntegrityCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignatureIntegrityCheck.Location = New System.Drawing.Point(10, 412)
        Me.SignatureIntegrityCheck.Name = "chkIntegridadFirma"
        Me.SignatureIntegrityCheck.Size = New System.Drawing.Size(226, 19)
        Me.SignatureIntegrityCheck.TabIndex = 427
        Me.SignatureIntegrityCheck.Text = "Comprobar la integridad de la firma"
        Me.SignatureIntegrityCheck.UseVisualStyleBackColor = True
        '
        'FingerprintIntegrityCheck
        '
        Me.FingerprintIntegrityCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FingerprintIntegrityCheck.AutoSize = True
        Me.FingerprintIntegrityCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FingerprintIntegrityCheck.Location = New System.Drawing.Point(10, 392)
        Me.FingerprintIntegrityCheck.Name = "chkIntegridadHuella"
        Me.FingerprintIntegrityCheck.Size = New System.Drawing.Size(230, 19)
        Me.FingerprintIntegrityCheck.TabIndex = 426
        Me.FingerprintIntegrityCheck.Text = "Comprobar la integridad de la huella"
        Me.FingerprintIntegrityCheck.UseVisualStyleBackColor = True
        '
        'ChainTraceCheck
        '
        Me.ChainTraceCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChainTraceCheck.AutoSize = True
        Me.ChainTraceCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChainTraceCheck.Location = New System.Drawing.Point(10, 432)
        Me.ChainTraceCheck.Name = "chkTrazabilidadEncadenado"
        Me.ChainTraceCheck.Size = New System.Drawing.Size(265, 19)
        Me.ChainTraceCheck.TabIndex = 428
        Me.ChainTraceCheck.Text = "Comprobar la trazabilidad del encadenado"
        Me.ChainTraceCheck.UseVisualStyleBackColor = True
        '
        'DateTraceCheck
        '
        Me.DateTraceCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DateTraceCheck.AutoSize = True
        Me.DateTraceCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTraceCheck.Location = New System.Drawing.Point(10, 452)
        Me.DateTraceCheck.Name = "chkTrazabilidadFecha"
        Me.DateTraceCheck.Size = New System.Drawing.Size(237, 19)
        Me.DateTraceCheck.TabIndex = 429
        Me.DateTraceCheck.Text = "Comprobar la trazabilidad de la fecha"
        Me.DateTraceCheck.UseVisualStyleBackColor = True
        '
        'ExportBillingButton
        '
        Me.ExportBillingButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExportBillingButton.Location = New System.Drawing.Point(324, 363)
        Me.ExportBillingButton.Name = "cmdExportarRegFacturacion"
        Me.ExportBillingButton.Size = New System.Drawing.Size(254, 30)
        Me.ExportBillingButton.TabIndex = 430
        Me.ExportBillingButton.Text = "Exportar registros de facturación"
        Me.ExportBillingButton.UseVisualStyleBackColor = True
        '
        'ExportEventsButton
        '
        Me.ExportEventsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExportEventsButton.Location = New System.Drawing.Point(592, 363)
        Me.ExportEventsButton.Name = "cmdExportarRegEventos"
        Me.ExportEventsButton.Size = New System.Drawing.Size(254, 30)
        Me.ExportEventsButton.TabIndex = 431
        Me.ExportEventsButton.Text = "Exportar registros de eventos"
        Me.ExportEventsButton.UseVisualStyleBackColor = True
        '
        'EventAnomalyButton
        '
        Me.EventAnomalyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EventAnomalyButton.Location = New System.Drawing.Point(593, 400)
        Me.EventAnomalyButton.Name = "cmdAnomaliasEventos"
        Me.EventAnomalyButton.Size = New System.Drawing.Size(254, 50)
        Me.EventAnomalyButton.TabIndex = 433
        Me.EventAnomalyButton.Text = "Lanzar proceso de detección de anomalías del registro de eventos"
        Me.EventAnomalyButton.UseVisualStyleBackColor = True
        '
        'BillingAnomalyButton
        '
        Me.BillingAnomalyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BillingAnomalyButton.Location = New System.Drawing.Point(325, 400)
        Me.BillingAnomalyButton.Name = "cmdAnomaliasFacturacion"
        Me.BillingAnomalyButton.Size = New System.Drawing.Size(254, 50)
        Me.BillingAnomalyButton.TabIndex = 432
        Me.BillingAnomalyButton.Text = "Lanzar proceso de detección de anomalías del registro facturación"
        Me.BillingAnomalyButton.UseVisualStyleBackColor = True
        '
        'OwnSifOnlyCheck
        '
        Me.OwnSifOnlyCheck.AutoSize = True
        Me.OwnSifOnlyCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OwnSifOnlyCheck.Location = New System.Drawing.Point(13, 41)
        Me.OwnSifOnlyCheck.Name = "chkVerSoloSIFPropio"
        Me.OwnSifOnlyCheck.Size = New System.Drawing.Size(193, 19)
        Me.OwnSifOnlyCheck.TabIndex = 434
        Me.OwnSifOnlyCheck.Text = "Ver solo registros SIF propios"
        Me.OwnSifOnlyCheck.UseVisualStyleBackColor = True
        '
        'FormFiscalCoreVisorEventos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(1062, 547)
        Me.Name = "FormFiscalCoreVisorEventos"
        Me.Text = "CONSOLA DE EVENTOS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.TaxEventGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        CType(Me.StartDateSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifFilterCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TaxEventGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FiscalCoreDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents BarcodeGenerator As AbcnetDualLib.AbcnetDual
    Protected Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents StartDateSelector As CapaUtil.TellaNoEditorFecha
    Friend WithEvents XmlViewerButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents EndDateSelector As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ArrowLabel As System.Windows.Forms.Label
    Friend WithEvents NifFilterCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents SignatureIntegrityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FingerprintIntegrityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EndDateFilter As CapaUtil.TellaNoEditorFecha
    Friend WithEvents StartDateFilter As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ChainArrowLabel As System.Windows.Forms.Label
    Friend WithEvents DateTraceCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ChainTraceCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExportEventsButton As System.Windows.Forms.Button
    Friend WithEvents ExportBillingButton As System.Windows.Forms.Button
    Friend WithEvents EventAnomalyButton As System.Windows.Forms.Button
    Friend WithEvents BillingAnomalyButton As System.Windows.Forms.Button
    Friend WithEvents OwnSifOnlyCheck As System.Windows.Forms.CheckBox
End Class
