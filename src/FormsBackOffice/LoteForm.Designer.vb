<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoteForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Lotes_Lineas", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Caducidad")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Caducidad")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Consumo_Pref")
    Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Consumo_Pref")
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Envasado")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Produccion")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lugar_despiece")
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta1")
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta2")
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta3")
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta4")
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta5")
    Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta6")
    Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta7")
    Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta8")
    Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta9")
    Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta10")
    Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Respuesta_Extensa")
    Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Fichero_Anexo")
    Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
    Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Desactivacion")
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
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Me.GeneralDataPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.UG = New CapaUtil.TellaNoGrid
    Me.LotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LotesDataSet = New CapaDatos_Stocks.DsLotes
    Me.LoteDateFormatLabel = New CapaUtil.TellaNoLabelFormat
    Me.LoteOnOffFormatLabel = New CapaUtil.TellaNoLabelFormat
    Me.LoteInfoLabel = New System.Windows.Forms.Label
    Me.LoteSearchButton = New CapaUtil.TellaNoBotonBuscador
    Me.ArticuloSearchButton = New CapaUtil.TellaNoBotonBuscador
    Me.ArticuloDescLabel = New CapaUtil.TellaNoLabelAsociado
    Me.lblArticulo = New System.Windows.Forms.Label
    Me.ArticuloTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
    Me.LoteEditor = New CapaUtil.TellaNoEditorTexto
    Me.LoteLabel = New System.Windows.Forms.Label
    Me.MainTabs = New CapaUtil.TellaNoPestanya
    Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip
    Me.ToolSeparator = New System.Windows.Forms.ToolStripSeparator
    Me.ToggleLoteButton = New System.Windows.Forms.ToolStripButton
    Me.CopyLoteButton = New System.Windows.Forms.ToolStripButton
    Me.PanelPpal.SuspendLayout()
    Me.GeneralDataPage.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ArticuloTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LoteEditor, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.MainTabs.SuspendLayout()
    Me.BottomToolStrip.SuspendLayout()
    Me.SuspendLayout()
    '
    'PanelPpal
    '
    Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
    Me.PanelPpal.Controls.Add(Me.MainTabs)
    Me.PanelPpal.Size = New System.Drawing.Size(902, 679)
    Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
    Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
    '
    'GeneralDataPage
    '
    Me.GeneralDataPage.Controls.Add(Me.GroupBox2)
    Me.GeneralDataPage.Location = New System.Drawing.Point(1, 23)
    Me.GeneralDataPage.Name = "UltraTabPageControl1"
    Me.GeneralDataPage.Size = New System.Drawing.Size(871, 581)
    '
    'GroupBox2
    '
    Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
    Me.GroupBox2.Controls.Add(Me.UG)
    Me.GroupBox2.Controls.Add(Me.LoteDateFormatLabel)
    Me.GroupBox2.Controls.Add(Me.LoteOnOffFormatLabel)
    Me.GroupBox2.Controls.Add(Me.LoteInfoLabel)
    Me.GroupBox2.Controls.Add(Me.LoteSearchButton)
    Me.GroupBox2.Controls.Add(Me.ArticuloSearchButton)
    Me.GroupBox2.Controls.Add(Me.ArticuloDescLabel)
    Me.GroupBox2.Controls.Add(Me.lblArticulo)
    Me.GroupBox2.Controls.Add(Me.ArticuloTellaNoEditorNumerico)
    Me.GroupBox2.Controls.Add(Me.LoteEditor)
    Me.GroupBox2.Controls.Add(Me.LoteLabel)
    Me.GroupBox2.Location = New System.Drawing.Point(11, 4)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(844, 568)
    Me.GroupBox2.TabIndex = 0
    Me.GroupBox2.TabStop = False
    '
    'UG
    '
    Me.UG.ArribaAbajo = False
    Me.UG.AsignarLayoutEdicion = True
    Me.UG.AsignarLayoutLectura = False
    Me.UG.BloquearEdicion = False
    Me.UG.DataSource = Me.LotesBindingSource
    Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG.DisplayLayout.Appearance = Appearance1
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
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
    Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.UG.DisplayLayout.MaxColScrollRegions = 1
    Me.UG.DisplayLayout.MaxRowScrollRegions = 1
    Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
    Appearance2.ForeColor = System.Drawing.Color.Black
    Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance2
    Appearance3.BackColor = System.Drawing.Color.White
    Appearance3.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
    Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance3
    Appearance4.BackColor = System.Drawing.Color.White
    Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    Appearance4.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
    Appearance4.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
    Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance4
    Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
    Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance5
    Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG.DisplayLayout.Override.RowAppearance = Appearance6
    Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance7
    Appearance8.ThemedElementAlpha = CType(3, Infragistics.Win.Alpha)
    ScrollBarLook1.Appearance = Appearance8
    Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
    ScrollBarLook1.ThumbAppearance = Appearance9
    Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
    ScrollBarLook1.TrackAppearance = Appearance10
    Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
    Me.UG.Location = New System.Drawing.Point(13, 103)
    Me.UG.Name = "UG"
    Me.UG.Size = New System.Drawing.Size(814, 457)
    Me.UG.TabIndex = 397
    '
    'LotesBindingSource
    '
    Me.LotesBindingSource.DataMember = "Lotes_Lineas"
    Me.LotesBindingSource.DataSource = Me.LotesDataSet
    '
    'LotesDataSet
    '
    Me.LotesDataSet.DataSetName = "DsLotes"
    Me.LotesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'LoteDateFormatLabel
    '
    Me.LoteDateFormatLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.LoteDateFormatLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LoteDateFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoteDateFormatLabel.Location = New System.Drawing.Point(387, 74)
    Me.LoteDateFormatLabel.Name = "lblLoteFecha"
    Me.LoteDateFormatLabel.Size = New System.Drawing.Size(123, 21)
    Me.LoteDateFormatLabel.TabIndex = 397
    Me.LoteDateFormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.LoteDateFormatLabel.Value = Nothing
    Me.LoteDateFormatLabel.VerFechaLimite = New Date(CType(0, Long))
    Me.LoteDateFormatLabel.Visible = False
    '
    'LoteOnOffFormatLabel
    '
    Me.LoteOnOffFormatLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.LoteOnOffFormatLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LoteOnOffFormatLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoteOnOffFormatLabel.Location = New System.Drawing.Point(74, 74)
    Me.LoteOnOffFormatLabel.Name = "lblLoteOnOff"
    Me.LoteOnOffFormatLabel.Size = New System.Drawing.Size(124, 21)
    Me.LoteOnOffFormatLabel.TabIndex = 396
    Me.LoteOnOffFormatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.LoteOnOffFormatLabel.Value = Nothing
    Me.LoteOnOffFormatLabel.VerFechaLimite = New Date(CType(0, Long))
    Me.LoteOnOffFormatLabel.Visible = False
    '
    'LoteInfoLabel
    '
    Me.LoteInfoLabel.AutoSize = True
    Me.LoteInfoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoteInfoLabel.Location = New System.Drawing.Point(222, 77)
    Me.LoteInfoLabel.Name = "lblLoteInfo"
    Me.LoteInfoLabel.Size = New System.Drawing.Size(141, 15)
    Me.LoteInfoLabel.TabIndex = 395
    Me.LoteInfoLabel.Text = "Fecha de Desactivación"
    Me.LoteInfoLabel.Visible = False
    '
    'LoteSearchButton
    '
    Me.LoteSearchButton.CausesValidation = False
    Me.LoteSearchButton.Cfg01_ControlEnlace = Nothing
    Me.LoteSearchButton.Cfg02_TablaSQL = Nothing
    Me.LoteSearchButton.Cfg03_ColumnasSQL = "*"
    Me.LoteSearchButton.Cfg04_WhereSQL = ""
    Me.LoteSearchButton.Cfg05_OrderBySQL = ""
    Me.LoteSearchButton.Cfg06_Enlazado_A_Clave = False
    Me.LoteSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoteSearchButton.Location = New System.Drawing.Point(317, 47)
    Me.LoteSearchButton.Name = "LoteBuscar"
    Me.LoteSearchButton.Size = New System.Drawing.Size(32, 22)
    Me.LoteSearchButton.TabIndex = 394
    Me.LoteSearchButton.TabStop = False
    Me.LoteSearchButton.Text = "..."
    Me.LoteSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.LoteSearchButton.UseVisualStyleBackColor = True
    '
    'ArticuloSearchButton
    '
    Me.ArticuloSearchButton.CausesValidation = False
    Me.ArticuloSearchButton.Cfg01_ControlEnlace = Nothing
    Me.ArticuloSearchButton.Cfg02_TablaSQL = Nothing
    Me.ArticuloSearchButton.Cfg03_ColumnasSQL = "*"
    Me.ArticuloSearchButton.Cfg04_WhereSQL = ""
    Me.ArticuloSearchButton.Cfg05_OrderBySQL = ""
    Me.ArticuloSearchButton.Cfg06_Enlazado_A_Clave = False
    Me.ArticuloSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ArticuloSearchButton.Location = New System.Drawing.Point(244, 19)
    Me.ArticuloSearchButton.Name = "ArtBuscar"
    Me.ArticuloSearchButton.Size = New System.Drawing.Size(32, 22)
    Me.ArticuloSearchButton.TabIndex = 393
    Me.ArticuloSearchButton.TabStop = False
    Me.ArticuloSearchButton.Text = "..."
    Me.ArticuloSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.ArticuloSearchButton.UseVisualStyleBackColor = True
    '
    'ArticuloDescLabel
    '
    Me.ArticuloDescLabel.BackColor = System.Drawing.Color.WhiteSmoke
    Me.ArticuloDescLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ArticuloDescLabel.Cfg01_ControlEnlace = Nothing
    Me.ArticuloDescLabel.cfg02_TablaLectura = Nothing
    Me.ArticuloDescLabel.cfg03_ColumnaLectura = Nothing
    Me.ArticuloDescLabel.cfg04_ColumnaMostrar = Nothing
    Me.ArticuloDescLabel.Location = New System.Drawing.Point(282, 19)
    Me.ArticuloDescLabel.Name = "TellaNoLabelAsociado1"
    Me.ArticuloDescLabel.Size = New System.Drawing.Size(450, 22)
    Me.ArticuloDescLabel.TabIndex = 30
    Me.ArticuloDescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ArticuloDescLabel.UseMnemonic = False
    '
    'lblArticulo
    '
    Me.lblArticulo.AutoSize = True
    Me.lblArticulo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblArticulo.Location = New System.Drawing.Point(17, 23)
    Me.lblArticulo.Name = "lblArticulo"
    Me.lblArticulo.Size = New System.Drawing.Size(51, 15)
    Me.lblArticulo.TabIndex = 10
    Me.lblArticulo.Text = "Artículo"
    '
    'ArticuloTellaNoEditorNumerico
    '
    Me.ArticuloTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LotesBindingSource, "Articulo", True))
    Me.ArticuloTellaNoEditorNumerico.Location = New System.Drawing.Point(74, 19)
    Me.ArticuloTellaNoEditorNumerico.Name = "ArticuloTellaNoEditorNumerico"
    Me.ArticuloTellaNoEditorNumerico.Size = New System.Drawing.Size(160, 22)
    Me.ArticuloTellaNoEditorNumerico.TabIndex = 11
    Me.ArticuloTellaNoEditorNumerico.Value = Nothing
    '
    'LoteEditor
    '
    Me.LoteEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LotesBindingSource, "Lote", True))
    Me.LoteEditor.Location = New System.Drawing.Point(74, 47)
    Me.LoteEditor.Name = "LoteTellaNoEditorTexto"
    Me.LoteEditor.Size = New System.Drawing.Size(237, 22)
    Me.LoteEditor.TabIndex = 13
    '
    'LoteLabel
    '
    Me.LoteLabel.AutoSize = True
    Me.LoteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LoteLabel.Location = New System.Drawing.Point(17, 51)
    Me.LoteLabel.Name = "lblLote"
    Me.LoteLabel.Size = New System.Drawing.Size(32, 15)
    Me.LoteLabel.TabIndex = 1
    Me.LoteLabel.Text = "Lote"
    '
    'MainTabs
    '
    Appearance11.BackColor = System.Drawing.Color.White
    Me.MainTabs.ActiveTabAppearance = Appearance11
    Me.MainTabs.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
    Appearance12.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance12.BorderAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance12.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance12.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance12.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
    Me.MainTabs.Appearance = Appearance12
    Appearance13.BackColor = System.Drawing.Color.White
    Appearance13.BackColorAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance13.BorderAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance13.ForegroundAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance13.ImageBackgroundAlpha = CType(2, Infragistics.Win.Alpha)
    Appearance13.ThemedElementAlpha = CType(2, Infragistics.Win.Alpha)
    Me.MainTabs.ClientAreaAppearance = Appearance13
    Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
    Me.MainTabs.Controls.Add(Me.GeneralDataPage)
    Me.MainTabs.Location = New System.Drawing.Point(12, 39)
    Me.MainTabs.Name = "Marco"
    Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
    Me.MainTabs.Size = New System.Drawing.Size(875, 607)
    Me.MainTabs.TabIndex = 33
    UltraTab1.TabPage = Me.GeneralDataPage
    UltraTab1.Text = "Datos Generales"
    Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
    Me.MainTabs.TabStop = False
    Me.MainTabs.TextRenderingMode = CType(2, Infragistics.Win.TextRenderingMode)
    '
    'UltraTabSharedControlsPage1
    '
    Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
    Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(871, 581)
    '
    'BottomToolStrip
    '
    Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
    Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToggleLoteButton, Me.ToolSeparator, Me.CopyLoteButton})
    Me.BottomToolStrip.Location = New System.Drawing.Point(0, 654)
    Me.BottomToolStrip.Name = "tsInferior"
    Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
    Me.BottomToolStrip.Size = New System.Drawing.Size(902, 25)
    Me.BottomToolStrip.TabIndex = 34
    Me.BottomToolStrip.Text = "ToolStrip1"
    '
    'ToolSeparator
    '
    Me.ToolSeparator.Name = "ToolStripSeparatorA"
    Me.ToolSeparator.Size = New System.Drawing.Size(6, 25)
    '
    'ToggleLoteButton
    '
    Me.ToggleLoteButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource14
    Me.ToggleLoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.ToggleLoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToggleLoteButton.Name = "btnOnOffLote"
    Me.ToggleLoteButton.Size = New System.Drawing.Size(104, 22)
    Me.ToggleLoteButton.Text = "Desactivar Lote"
    '
    'CopyLoteButton
    '
    Me.CopyLoteButton.Image = Global.FormsBackOffice.My.Resources.Resources.ImageResource04
    Me.CopyLoteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.CopyLoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.CopyLoteButton.Name = "btnCopiarLote"
    Me.CopyLoteButton.Size = New System.Drawing.Size(149, 22)
    Me.CopyLoteButton.Text = "Copiar Lote en Artículo"
    '
    'LoteForm
    '
    Me.ClientSize = New System.Drawing.Size(902, 679)
    Me.Name = "FormLotesCrear"
    Me.Text = "CONTROL DE LOTES"
    Me.PanelPpal.ResumeLayout(False)
    Me.PanelPpal.PerformLayout()
    Me.GeneralDataPage.ResumeLayout(False)
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LotesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ArticuloTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LoteEditor, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
    Me.MainTabs.ResumeLayout(False)
    Me.BottomToolStrip.ResumeLayout(False)
    Me.BottomToolStrip.PerformLayout()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
  Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
  Friend WithEvents GeneralDataPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents LoteLabel As System.Windows.Forms.Label
  Friend WithEvents ArticuloTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
  Friend WithEvents LotesBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LotesDataSet As CapaDatos_Stocks.DsLotes
  Friend WithEvents LoteEditor As CapaUtil.TellaNoEditorTexto
  Friend WithEvents ArticuloDescLabel As CapaUtil.TellaNoLabelAsociado
  Friend WithEvents LoteSearchButton As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents ArticuloSearchButton As CapaUtil.TellaNoBotonBuscador
  Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
  Friend WithEvents ToggleLoteButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolSeparator As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents LoteInfoLabel As System.Windows.Forms.Label
  Friend WithEvents LoteDateFormatLabel As CapaUtil.TellaNoLabelFormat
  Friend WithEvents LoteOnOffFormatLabel As CapaUtil.TellaNoLabelFormat
  Friend WithEvents UG As CapaUtil.TellaNoGrid
  Friend WithEvents CopyLoteButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents lblArticulo As System.Windows.Forms.Label

End Class
