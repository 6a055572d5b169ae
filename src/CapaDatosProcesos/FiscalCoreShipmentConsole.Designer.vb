<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FiscalCoreShipmentConsole
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CFCoreTaxRegistry", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pending")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SellerNIF")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OwnerID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InstallationID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FiscalControlVersionID")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TestMode")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TaxSendingMode")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RequirementCode")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsCanceled")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DelayedSend")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExternalSync")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvoiceSeriesNumber")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvoiceSeries")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvoiceNumber")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenerationDateTime")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GenerationOffsetHours")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("XmlZipRegistry")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hash")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QR")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocumentIdentifier")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocumentIdentifierSub1")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DocumentIdentifierSub2")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudStatus")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudPresentationDate")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudTrackingCode")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudErrorCode")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudErrorMessage")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CloudDuplicateId")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreviousDocSeriesNumber")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreviousDocSeries")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreviousDocNumber")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreviousDocIssueDate")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PreviousDocHash")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Corrections")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Extension")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FCR")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FiscalCoreShipmentConsole))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.TaxRegistryGrid = New CapaUtil.TellaNoGrid()
        Me.TaxRegistryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiscalCoreDataSet = New CapaDatos.DsControlFiscalCore()
        Me.QrCodeControl = New AbcnetDualLib.AbcnetDual(Me.components)
        Me.QrImagePicture = New System.Windows.Forms.PictureBox()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.ErrorCountLabel = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.StartDateSelector = New CapaUtil.TellaNoEditorFecha()
        Me.ViewXmlButton = New System.Windows.Forms.Button()
        Me.RegenerateButton = New System.Windows.Forms.Button()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.ErrorDescriptionLabel = New System.Windows.Forms.Label()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.RequirementIdLabel = New System.Windows.Forms.Label()
        Me.CopyButton = New System.Windows.Forms.Button()
        Me.IssuerIdLabel = New System.Windows.Forms.Label()
        Me.NifInfoLabel = New System.Windows.Forms.Label()
        Me.ErrorCodeLabel = New System.Windows.Forms.Label()
        Me.ViewCorrectionsButton = New System.Windows.Forms.Button()
        Me.EndDateSelector = New CapaUtil.TellaNoEditorFecha()
        Me.ArrowLabel = New System.Windows.Forms.Label()
        Me.NifFilterCombo = New CapaUtil.TellaNoEditorCombo()
        Me.ShowOnlyErrorsCheckBox = New System.Windows.Forms.CheckBox()
        Me.RequirementButton = New System.Windows.Forms.Button()
        Me.PanelPpal.SuspendLayout()
        CType(Me.TaxRegistryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QrImagePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        CType(Me.StartDateSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoPanel.SuspendLayout()
        CType(Me.EndDateSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NifFilterCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.RequirementButton)
        Me.PanelPpal.Controls.Add(Me.ShowOnlyErrorsCheckBox)
        Me.PanelPpal.Controls.Add(Me.NifFilterCombo)
        Me.PanelPpal.Controls.Add(Me.EndDateSelector)
        Me.PanelPpal.Controls.Add(Me.ViewCorrectionsButton)
        Me.PanelPpal.Controls.Add(Me.InfoPanel)
        Me.PanelPpal.Controls.Add(Me.RefreshButton)
        Me.PanelPpal.Controls.Add(Me.RegenerateButton)
        Me.PanelPpal.Controls.Add(Me.ViewXmlButton)
        Me.PanelPpal.Controls.Add(Me.StartDateSelector)
        Me.PanelPpal.Controls.Add(Me.TaxRegistryGrid)
        Me.PanelPpal.Controls.Add(Me.QrImagePicture)
        Me.PanelPpal.Controls.Add(Me.BottomPanel)
        Me.PanelPpal.Controls.Add(Me.ArrowLabel)
        Me.PanelPpal.Size = New System.Drawing.Size(1062, 547)
        '
        'GridTaxRegistry
        '
        Me.TaxRegistryGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TaxRegistryGrid.ArribaAbajo = False
        Me.TaxRegistryGrid.AsignarLayoutEdicion = True
        Me.TaxRegistryGrid.AsignarLayoutLectura = False
        Me.TaxRegistryGrid.BloquearEdicion = False
        Me.TaxRegistryGrid.DataSource = Me.TaxRegistryBindingSource
        Appearance21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxRegistryGrid.DisplayLayout.Appearance = Appearance21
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
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37})
        Me.TaxRegistryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TaxRegistryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TaxRegistryGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.TaxRegistryGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.TaxRegistryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TaxRegistryGrid.DisplayLayout.Override.FixedRowAppearance = Appearance10
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TaxRegistryGrid.DisplayLayout.Override.HeaderAppearance = Appearance9
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TaxRegistryGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TaxRegistryGrid.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TaxRegistryGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance15
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance17
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance16
        Me.TaxRegistryGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.TaxRegistryGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxRegistryGrid.Location = New System.Drawing.Point(9, 148)
        Me.TaxRegistryGrid.Name = "GridTaxRegistry"
        Me.TaxRegistryGrid.Size = New System.Drawing.Size(1042, 308)
        Me.TaxRegistryGrid.TabIndex = 410
        '
        'BindingSource1
        '
        Me.TaxRegistryBindingSource.DataMember = "CFCoreTaxRegistry"
        Me.TaxRegistryBindingSource.DataSource = Me.FiscalCoreDataSet
        '
        'DsControlFiscalCore
        '
        Me.FiscalCoreDataSet.DataSetName = "DsControlFiscalCore"
        Me.FiscalCoreDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControlQR
        '
        Me.QrCodeControl.AspectFlag = 0
        Me.QrCodeControl.AutoCheckdigit = False
        Me.QrCodeControl.AzFlag = False
        Me.QrCodeControl.AzMenu = False
        Me.QrCodeControl.AzRvideo = False
        Me.QrCodeControl.BackColor = System.Drawing.Color.White
        Me.QrCodeControl.BarcodeHeight = 16.0!
        Me.QrCodeControl.BarcodeWidth = 36.0!
        Me.QrCodeControl.BarRatio = 2.5!
        Me.QrCodeControl.BearerSize = 0!
        Me.QrCodeControl.BorderWidth = 0!
        Me.QrCodeControl.BothBearers = False
        Me.QrCodeControl.ByteNumber = 0
        Me.QrCodeControl.Caption = "123"
        Me.QrCodeControl.CCData = "991234-abcd"
        Me.QrCodeControl.CodeType = AbcnetDualLib.AbcnetDual.bCode.eQRCode
        Me.QrCodeControl.CodeTypeValue = 86
        Me.QrCodeControl.Columns = 0
        Me.QrCodeControl.DefResolution = 96
        Me.QrCodeControl.DeutschePost = False
        Me.QrCodeControl.EPScorrection = 1
        Me.QrCodeControl.EPSPreview = 0
        Me.QrCodeControl.ErrorCode = 0
        Me.QrCodeControl.Esc = ""
        Me.QrCodeControl.ExtendBearers = False
        Me.QrCodeControl.Extra1 = False
        Me.QrCodeControl.Extra2 = False
        Me.QrCodeControl.Flag = False
        Me.QrCodeControl.FlagEncoding = CType(resources.GetObject("ControlQR.FlagEncoding"), System.Text.Encoding)
        Me.QrCodeControl.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.QrCodeControl.ForeColor = System.Drawing.Color.Black
        Me.QrCodeControl.GS1_Flag = False
        Me.QrCodeControl.ImageHeight = 16.0!
        Me.QrCodeControl.ImageWidth = 36.0!
        Me.QrCodeControl.Indicators = False
        Me.QrCodeControl.LinData = "3312345678903"
        Me.QrCodeControl.MarginSize = 0!
        Me.QrCodeControl.Mirror = False
        Me.QrCodeControl.Orientation = 0
        Me.QrCodeControl.PairsPerRow = 0
        Me.QrCodeControl.PostFlag = False
        Me.QrCodeControl.Reduction = 0!
        Me.QrCodeControl.SecurityLevel = 0
        Me.QrCodeControl.ShowCheckdigit = False
        Me.QrCodeControl.ShowText = True
        Me.QrCodeControl.StartMode = 0
        Me.QrCodeControl.Status = ""
        Me.QrCodeControl.String2 = ""
        Me.QrCodeControl.TextAlign = System.Drawing.StringAlignment.Center
        Me.QrCodeControl.Unit = System.Drawing.GraphicsUnit.Millimeter
        Me.QrCodeControl.Xunit = 20.0!
        Me.QrCodeControl.Ymultiplier = 3.0!
        '
        'ImagenQR
        '
        Me.QrImagePicture.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QrImagePicture.BackColor = System.Drawing.Color.White
        Me.QrImagePicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QrImagePicture.ErrorImage = CType(resources.GetObject("ImagenQR.ErrorImage"), System.Drawing.Image)
        Me.QrImagePicture.Location = New System.Drawing.Point(907, 9)
        Me.QrImagePicture.Name = "ImagenQR"
        Me.QrImagePicture.Size = New System.Drawing.Size(146, 133)
        Me.QrImagePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QrImagePicture.TabIndex = 411
        Me.QrImagePicture.TabStop = False
        '
        'PanelPie
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.BottomPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomPanel.Controls.Add(Me.ErrorCountLabel)
        Me.BottomPanel.Controls.Add(Me.ExitButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 477)
        Me.BottomPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.BottomPanel.Name = "PanelPie"
        Me.BottomPanel.Size = New System.Drawing.Size(1062, 70)
        Me.BottomPanel.TabIndex = 1
        '
        'lblInfoTotalErores
        '
        Me.ErrorCountLabel.AutoSize = True
        Me.ErrorCountLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ErrorCountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorCountLabel.ForeColor = System.Drawing.Color.Red
        Me.ErrorCountLabel.Location = New System.Drawing.Point(17, 23)
        Me.ErrorCountLabel.Name = "lblInfoTotalErores"
        Me.ErrorCountLabel.Padding = New System.Windows.Forms.Padding(3)
        Me.ErrorCountLabel.Size = New System.Drawing.Size(125, 22)
        Me.ErrorCountLabel.TabIndex = 419
        Me.ErrorCountLabel.Text = "lblInfoTotalErores"
        Me.ErrorCountLabel.Visible = False
        '
        'BotonSalir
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
        'SelectorFechaIni
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColorDisabled = System.Drawing.Color.White
        Me.StartDateSelector.Appearance = Appearance5
        Me.StartDateSelector.DataFilter = FiltroGridFecha1
        Me.StartDateSelector.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateSelector.Location = New System.Drawing.Point(12, 18)
        Me.StartDateSelector.Name = "SelectorFechaIni"
        Me.StartDateSelector.Size = New System.Drawing.Size(120, 27)
        Me.StartDateSelector.TabIndex = 412
        '
        'btnVisorXML
        '
        Me.ViewXmlButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ViewXmlButton.Location = New System.Drawing.Point(541, 12)
        Me.ViewXmlButton.Name = "btnVisorXML"
        Me.ViewXmlButton.Size = New System.Drawing.Size(118, 30)
        Me.ViewXmlButton.TabIndex = 413
        Me.ViewXmlButton.Text = "Ver XML"
        Me.ViewXmlButton.UseVisualStyleBackColor = True
        '
        'btnRegenerar
        '
        Me.RegenerateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RegenerateButton.Location = New System.Drawing.Point(662, 12)
        Me.RegenerateButton.Name = "btnRegenerar"
        Me.RegenerateButton.Size = New System.Drawing.Size(118, 30)
        Me.RegenerateButton.TabIndex = 414
        Me.RegenerateButton.Text = "Regenerar"
        Me.RegenerateButton.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.RefreshButton.Location = New System.Drawing.Point(278, 16)
        Me.RefreshButton.Name = "btnRefresh"
        Me.RefreshButton.Size = New System.Drawing.Size(118, 30)
        Me.RefreshButton.TabIndex = 415
        Me.RefreshButton.Text = "Refrescar"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'lblInfoDescripError
        '
        Me.ErrorDescriptionLabel.AutoSize = True
        Me.ErrorDescriptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorDescriptionLabel.Location = New System.Drawing.Point(115, 32)
        Me.ErrorDescriptionLabel.Name = "lblInfoDescripError"
        Me.ErrorDescriptionLabel.Size = New System.Drawing.Size(87, 15)
        Me.ErrorDescriptionLabel.TabIndex = 416
        Me.ErrorDescriptionLabel.Text = "xDescripError"
        '
        'Panel1
        '
        Me.InfoPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.RequirementIdLabel)
        Me.InfoPanel.Controls.Add(Me.CopyButton)
        Me.InfoPanel.Controls.Add(Me.IssuerIdLabel)
        Me.InfoPanel.Controls.Add(Me.NifInfoLabel)
        Me.InfoPanel.Controls.Add(Me.ErrorCodeLabel)
        Me.InfoPanel.Controls.Add(Me.ErrorDescriptionLabel)
        Me.InfoPanel.Location = New System.Drawing.Point(9, 83)
        Me.InfoPanel.Name = "Panel1"
        Me.InfoPanel.Size = New System.Drawing.Size(891, 57)
        Me.InfoPanel.TabIndex = 417
        '
        'lblInfoRequerimiento
        '
        Me.RequirementIdLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequirementIdLabel.AutoSize = True
        Me.RequirementIdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequirementIdLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RequirementIdLabel.Location = New System.Drawing.Point(526, 9)
        Me.RequirementIdLabel.Name = "lblInfoRequerimiento"
        Me.RequirementIdLabel.Size = New System.Drawing.Size(115, 15)
        Me.RequirementIdLabel.TabIndex = 421
        Me.RequirementIdLabel.Text = "xID_Requerimiento"
        '
        'btnCopiar
        '
        Me.CopyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CopyButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyButton.Location = New System.Drawing.Point(761, 4)
        Me.CopyButton.Name = "btnCopiar"
        Me.CopyButton.Size = New System.Drawing.Size(124, 25)
        Me.CopyButton.TabIndex = 420
        Me.CopyButton.Text = "copiar portapapeles"
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'lblInfoIdEmisor
        '
        Me.IssuerIdLabel.AutoSize = True
        Me.IssuerIdLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IssuerIdLabel.Location = New System.Drawing.Point(116, 9)
        Me.IssuerIdLabel.Name = "lblInfoIdEmisor"
        Me.IssuerIdLabel.Size = New System.Drawing.Size(72, 15)
        Me.IssuerIdLabel.TabIndex = 419
        Me.IssuerIdLabel.Text = "xID_Interno"
        '
        'lblInfoNIF
        '
        Me.NifInfoLabel.AutoSize = True
        Me.NifInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifInfoLabel.Location = New System.Drawing.Point(13, 9)
        Me.NifInfoLabel.Name = "lblInfoNIF"
        Me.NifInfoLabel.Size = New System.Drawing.Size(31, 15)
        Me.NifInfoLabel.TabIndex = 418
        Me.NifInfoLabel.Text = "xNIF"
        '
        'lblInfoCodigoError
        '
        Me.ErrorCodeLabel.AutoSize = True
        Me.ErrorCodeLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorCodeLabel.Location = New System.Drawing.Point(11, 32)
        Me.ErrorCodeLabel.Name = "lblInfoCodigoError"
        Me.ErrorCodeLabel.Size = New System.Drawing.Size(82, 15)
        Me.ErrorCodeLabel.TabIndex = 417
        Me.ErrorCodeLabel.Text = "xCodigoError"
        '
        'btnVisorCorrecciones
        '
        Me.ViewCorrectionsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ViewCorrectionsButton.Location = New System.Drawing.Point(782, 12)
        Me.ViewCorrectionsButton.Name = "btnVisorCorrecciones"
        Me.ViewCorrectionsButton.Size = New System.Drawing.Size(118, 30)
        Me.ViewCorrectionsButton.TabIndex = 418
        Me.ViewCorrectionsButton.Text = "Ver Correcciones"
        Me.ViewCorrectionsButton.UseVisualStyleBackColor = True
        '
        'SelectorFechaFin
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.EndDateSelector.Appearance = Appearance7
        Me.EndDateSelector.DataFilter = FiltroGridFecha2
        Me.EndDateSelector.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDateSelector.Location = New System.Drawing.Point(153, 18)
        Me.EndDateSelector.Name = "SelectorFechaFin"
        Me.EndDateSelector.Size = New System.Drawing.Size(120, 27)
        Me.EndDateSelector.TabIndex = 420
        '
        'lblFlecha
        '
        Me.ArrowLabel.AutoSize = True
        Me.ArrowLabel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArrowLabel.Location = New System.Drawing.Point(130, 17)
        Me.ArrowLabel.Name = "lblFlecha"
        Me.ArrowLabel.Size = New System.Drawing.Size(27, 24)
        Me.ArrowLabel.TabIndex = 421
        Me.ArrowLabel.Text = "🢂"
        '
        'FiltroNIF
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorDisabled = System.Drawing.Color.White
        Me.NifFilterCombo.Appearance = Appearance13
        Me.NifFilterCombo.BackColor = System.Drawing.Color.White
        Me.NifFilterCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifFilterCombo.Location = New System.Drawing.Point(11, 50)
        Me.NifFilterCombo.Name = "FiltroNIF"
        Me.NifFilterCombo.Size = New System.Drawing.Size(383, 24)
        Me.NifFilterCombo.TabIndex = 422
        '
        'chkVerSoloErrores
        '
        Me.ShowOnlyErrorsCheckBox.AutoSize = True
        Me.ShowOnlyErrorsCheckBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowOnlyErrorsCheckBox.Location = New System.Drawing.Point(400, 22)
        Me.ShowOnlyErrorsCheckBox.Name = "chkVerSoloErrores"
        Me.ShowOnlyErrorsCheckBox.Size = New System.Drawing.Size(118, 19)
        Me.ShowOnlyErrorsCheckBox.TabIndex = 423
        Me.ShowOnlyErrorsCheckBox.Text = "Ver solo errores"
        Me.ShowOnlyErrorsCheckBox.UseVisualStyleBackColor = True
        '
        'btnRequerimiento
        '
        Me.RequirementButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequirementButton.Location = New System.Drawing.Point(782, 46)
        Me.RequirementButton.Name = "btnRequerimiento"
        Me.RequirementButton.Size = New System.Drawing.Size(118, 30)
        Me.RequirementButton.TabIndex = 424
        Me.RequirementButton.Text = "Requerimiento"
        Me.RequirementButton.UseVisualStyleBackColor = True
        '
        'FormFiscalCoreVisorEnvios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CaptionFont = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(1062, 547)
        Me.Name = "FormFiscalCoreVisorEnvios"
        Me.Text = "CONSOLA DE ENVÍOS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.TaxRegistryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxRegistryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FiscalCoreDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QrImagePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.BottomPanel.PerformLayout()
        CType(Me.StartDateSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        CType(Me.EndDateSelector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NifFilterCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TaxRegistryGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TaxRegistryBindingSource As BindingSource
    Friend WithEvents FiscalCoreDataSet As CapaDatos.DsControlFiscalCore
    Friend WithEvents QrCodeControl As AbcnetDualLib.AbcnetDual
    Friend WithEvents QrImagePicture As PictureBox
    Protected Friend WithEvents BottomPanel As Panel
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents StartDateSelector As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ViewXmlButton As Button
    Friend WithEvents RegenerateButton As Button
    Friend WithEvents RefreshButton As Button
    Friend WithEvents InfoPanel As Panel
    Friend WithEvents ErrorDescriptionLabel As Label
    Friend WithEvents ErrorCodeLabel As Label
    Friend WithEvents ViewCorrectionsButton As Button
    Friend WithEvents ErrorCountLabel As Label
    Friend WithEvents EndDateSelector As CapaUtil.TellaNoEditorFecha
    Friend WithEvents ArrowLabel As Label
    Friend WithEvents NifInfoLabel As Label
    Friend WithEvents IssuerIdLabel As Label
    Friend WithEvents NifFilterCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents CopyButton As Button
    Friend WithEvents ShowOnlyErrorsCheckBox As CheckBox
    Friend WithEvents RequirementButton As Button
    Friend WithEvents RequirementIdLabel As Label
End Class
