<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebhooksConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Url")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoExportacion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Webhooks_Webhooks_Eventos")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Webhooks_Webhooks_Eventos", 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Webhook")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEvento")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetodoEnvio")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Path")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Webhooks_Eventos_Webhook_Parametros")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Webhooks_Eventos_Webhook_Parametros", 1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Webhook")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Clave")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Evento")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Webhook")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IdEvento")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MetodoEnvio")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Path")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Webhooks_Eventos_Webhook_Parametros")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Webhooks_Eventos_Webhook_Parametros", 0)
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Webhook")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Clave")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Evento")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Webhook")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Clave")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Valor")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Evento")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GridUrl = New CapaUtil.TellaNoGrid()
        Me.WebhooksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfig_Webhooks()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ActivoTellaNoEditorCheck = New CapaUtil.TellaNoEditorCheck()
        Me.CodeEditor = New CapaUtil.TellaNoEditorCodigo()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GridEvents = New CapaUtil.TellaNoGrid()
        Me.EventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridParameters = New CapaUtil.TellaNoGrid()
        Me.ParametersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActionsToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.ImportDemoButton = New System.Windows.Forms.ToolStripButton()
        Me.ExportPointButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportPointButton = New System.Windows.Forms.ToolStripButton()
        Me.ExportFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ImportFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PanelPpal.SuspendLayout()
        CType(Me.GridUrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebhooksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GridEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridParameters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionsToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ActionsToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel2)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(980, 658)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.ActionsToolStrip, 0)
        '
        'GridUrl
        '
        Me.GridUrl.ArribaAbajo = False
        Me.GridUrl.AsignarLayoutEdicion = True
        Me.GridUrl.AsignarLayoutLectura = False
        Me.GridUrl.BloquearEdicion = False
        Me.GridUrl.DataSource = Me.WebhooksBindingSource
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridUrl.DisplayLayout.Appearance = Appearance7
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn1.Header.VisiblePosition = 4
        UltraGridColumn2.Header.VisiblePosition = 5
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridBand3.Header.Appearance = Appearance1
        UltraGridBand3.Header.Caption = "Puntos de exportación"
        UltraGridBand3.HeaderVisible = True
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 4
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn11.Header.VisiblePosition = 7
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn16.Header.VisiblePosition = 4
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.Header.VisiblePosition = 6
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.GridUrl.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.GridUrl.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridUrl.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.GridUrl.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridUrl.DisplayLayout.MaxColScrollRegions = 1
        Me.GridUrl.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.GridUrl.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridUrl.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridUrl.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridUrl.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridUrl.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridUrl.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance9
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance12
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.GridUrl.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridUrl.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridUrl.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridUrl.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridUrl.Location = New System.Drawing.Point(6, 7)
        Me.GridUrl.Name = "GridURL"
        Me.GridUrl.Size = New System.Drawing.Size(381, 501)
        Me.GridUrl.TabIndex = 30
        '
        'WebhooksBindingSource
        '
        Me.WebhooksBindingSource.DataMember = "Webhooks_Config_Webhooks"
        Me.WebhooksBindingSource.DataSource = Me.ConfigBindingSource
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Webhooks_Config"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfig_Webhooks"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ActivoTellaNoEditorCheck)
        Me.Panel1.Controls.Add(Me.CodeEditor)
        Me.Panel1.Location = New System.Drawing.Point(5, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(971, 66)
        Me.Panel1.TabIndex = 31
        '
        'ActivoTellaNoEditorCheck
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ActivoTellaNoEditorCheck.Appearance = Appearance11
        Me.ActivoTellaNoEditorCheck.BackColor = System.Drawing.Color.Transparent
        Me.ActivoTellaNoEditorCheck.BitAsociado = 0
        Me.ActivoTellaNoEditorCheck.BloquearEdicion = False
        Me.ActivoTellaNoEditorCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activo", True))
        Me.ActivoTellaNoEditorCheck.Location = New System.Drawing.Point(16, 23)
        Me.ActivoTellaNoEditorCheck.Name = "ActivoTellaNoEditorCheck"
        Me.ActivoTellaNoEditorCheck.Size = New System.Drawing.Size(194, 20)
        Me.ActivoTellaNoEditorCheck.TabIndex = 33
        Me.ActivoTellaNoEditorCheck.Text = "Avisos de Acciones Activados"
        '
        'CodeEditor
        '
        Me.CodeEditor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.CodeEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Codigo", True))
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.CodeEditor.DisplayLayout.Appearance = Appearance13
        Me.CodeEditor.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CodeEditor.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.CodeEditor.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CodeEditor.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.CodeEditor.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CodeEditor.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.CodeEditor.DisplayLayout.MaxColScrollRegions = 1
        Me.CodeEditor.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CodeEditor.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.SystemColors.Highlight
        Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.CodeEditor.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me.CodeEditor.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.CodeEditor.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me.CodeEditor.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.CodeEditor.DisplayLayout.Override.CellAppearance = Appearance19
        Me.CodeEditor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.CodeEditor.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.CodeEditor.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Left
        Me.CodeEditor.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.CodeEditor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.CodeEditor.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.CodeEditor.DisplayLayout.Override.RowAppearance = Appearance23
        Me.CodeEditor.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CodeEditor.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.CodeEditor.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CodeEditor.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CodeEditor.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.CodeEditor.DisplayMember = ""
        Me.CodeEditor.Location = New System.Drawing.Point(678, 21)
        Me.CodeEditor.Name = "TellaNoEditorCodigo"
        Me.CodeEditor.Size = New System.Drawing.Size(100, 22)
        Me.CodeEditor.TabIndex = 35
        Me.CodeEditor.Text = "TellaNoEditorCodigo3"
        Me.CodeEditor.ValueMember = ""
        Me.CodeEditor.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.GridEvents)
        Me.Panel2.Controls.Add(Me.GridParameters)
        Me.Panel2.Controls.Add(Me.GridUrl)
        Me.Panel2.Location = New System.Drawing.Point(6, 114)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(970, 515)
        Me.Panel2.TabIndex = 32
        '
        'GridEvents
        '
        Me.GridEvents.ArribaAbajo = False
        Me.GridEvents.AsignarLayoutEdicion = True
        Me.GridEvents.AsignarLayoutLectura = False
        Me.GridEvents.BloquearEdicion = False
        Me.GridEvents.DataSource = Me.EventsBindingSource
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridEvents.DisplayLayout.Appearance = Appearance25
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn24.Header.VisiblePosition = 5
        UltraGridColumn25.Header.VisiblePosition = 6
        UltraGridColumn26.Header.VisiblePosition = 7
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26})
        Appearance43.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridBand2.Header.Appearance = Appearance43
        UltraGridBand2.Header.Caption = "Acciones a lanzar"
        UltraGridBand2.HeaderVisible = True
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn28.Header.VisiblePosition = 1
        UltraGridColumn29.Header.VisiblePosition = 2
        UltraGridColumn30.Header.VisiblePosition = 3
        UltraGridColumn31.Header.VisiblePosition = 4
        UltraGridColumn32.Header.VisiblePosition = 5
        UltraGridColumn33.Header.VisiblePosition = 6
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33})
        Me.GridEvents.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridEvents.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridEvents.DisplayLayout.MaxColScrollRegions = 1
        Me.GridEvents.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.GridEvents.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridEvents.DisplayLayout.Override.FixedRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridEvents.DisplayLayout.Override.HeaderAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridEvents.DisplayLayout.Override.RowAlternateAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridEvents.DisplayLayout.Override.RowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridEvents.DisplayLayout.Override.RowSelectorAppearance = Appearance31
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance34
        Me.GridEvents.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.GridEvents.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridEvents.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEvents.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEvents.Location = New System.Drawing.Point(394, 7)
        Me.GridEvents.Name = "TellaNoGridEventos"
        Me.GridEvents.Size = New System.Drawing.Size(569, 250)
        Me.GridEvents.TabIndex = 32
        '
        'EventsBindingSource
        '
        Me.EventsBindingSource.DataMember = "FK_Webhooks_Webhooks_Eventos"
        Me.EventsBindingSource.DataSource = Me.WebhooksBindingSource
        '
        'GridParameters
        '
        Me.GridParameters.ArribaAbajo = False
        Me.GridParameters.AsignarLayoutEdicion = True
        Me.GridParameters.AsignarLayoutLectura = False
        Me.GridParameters.BloquearEdicion = False
        Me.GridParameters.DataSource = Me.ParametersBindingSource
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridParameters.DisplayLayout.Appearance = Appearance35
        UltraGridColumn34.Header.VisiblePosition = 0
        UltraGridColumn35.Header.VisiblePosition = 1
        UltraGridColumn36.Header.VisiblePosition = 4
        UltraGridColumn37.Header.VisiblePosition = 5
        UltraGridColumn38.Header.VisiblePosition = 2
        UltraGridColumn39.Header.VisiblePosition = 3
        UltraGridColumn40.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40})
        Appearance36.TextHAlign = Infragistics.Win.HAlign.Left
        UltraGridBand1.Header.Appearance = Appearance36
        UltraGridBand1.Header.Caption = "Parámetros de la acción"
        UltraGridBand1.HeaderVisible = True
        Me.GridParameters.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridParameters.DisplayLayout.MaxColScrollRegions = 1
        Me.GridParameters.DisplayLayout.MaxRowScrollRegions = 1
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance37.ForeColor = System.Drawing.Color.Black
        Me.GridParameters.DisplayLayout.Override.ActiveRowAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.White
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridParameters.DisplayLayout.Override.FixedRowAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridParameters.DisplayLayout.Override.HeaderAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridParameters.DisplayLayout.Override.RowAlternateAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridParameters.DisplayLayout.Override.RowAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridParameters.DisplayLayout.Override.RowSelectorAppearance = Appearance42
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance46
        Me.GridParameters.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridParameters.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridParameters.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridParameters.Location = New System.Drawing.Point(394, 262)
        Me.GridParameters.Name = "TellaNoGridParametros"
        Me.GridParameters.Size = New System.Drawing.Size(569, 246)
        Me.GridParameters.TabIndex = 31
        '
        'ParametersBindingSource
        '
        Me.ParametersBindingSource.DataMember = "Webhooks_Eventos_Webhook_Parametros"
        Me.ParametersBindingSource.DataSource = Me.EventsBindingSource
        '
        'ActionsToolStrip
        '
        Me.ActionsToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.ActionsToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionsToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionsToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ActionsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportDemoButton, Me.ExportPointButton, Me.ImportPointButton})
        Me.ActionsToolStrip.Location = New System.Drawing.Point(0, 633)
        Me.ActionsToolStrip.Name = "ToolStrip1"
        Me.ActionsToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.ActionsToolStrip.Size = New System.Drawing.Size(980, 25)
        Me.ActionsToolStrip.TabIndex = 389
        Me.ActionsToolStrip.Text = "ToolStrip1"
        '
        'ImportDemoButton
        '
        Me.ImportDemoButton.Image = My.Resources.Resources.Image42
        Me.ImportDemoButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportDemoButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportDemoButton.Name = "CnfigImportarConfigDemo"
        Me.ImportDemoButton.Size = New System.Drawing.Size(184, 22)
        Me.ImportDemoButton.Text = "Importar Configuración Demo"
        '
        'ExportPointButton
        '
        Me.ExportPointButton.Image = My.Resources.Resources.Image24
        Me.ExportPointButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportPointButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportPointButton.Name = "ToolStripButtonExportarPuntoExportacion"
        Me.ExportPointButton.Size = New System.Drawing.Size(257, 22)
        Me.ExportPointButton.Text = "Exportar Punto de Exportación Seleccionado"
        '
        'ImportPointButton
        '
        Me.ImportPointButton.Image = My.Resources.Resources.Image25
        Me.ImportPointButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportPointButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportPointButton.Name = "ToolStripButtonImportarPuntoExportacion"
        Me.ImportPointButton.Size = New System.Drawing.Size(186, 22)
        Me.ImportPointButton.Text = "Importar Punto de Exportación"
        '
        'ImportFileDialog
        '
        Me.ImportFileDialog.FileName = "OpenFileDialog1"
        '
        'WebhooksConfigForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 658)
        Me.Name = "FormConfig_Webhooks"
        Me.Text = "Configuración de Avisos de Acciones"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.GridUrl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebhooksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.GridEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridParameters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionsToolStrip.ResumeLayout(False)
        Me.ActionsToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridUrl As CapaUtil.TellaNoGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GridParameters As CapaUtil.TellaNoGrid
    Friend WithEvents GridEvents As CapaUtil.TellaNoGrid
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfig_Webhooks
    Friend WithEvents ActivoTellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CodeEditor As CapaUtil.TellaNoEditorCodigo
    Friend WithEvents WebhooksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParametersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EventsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActionsToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents ImportDemoButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportPointButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportPointButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ImportFileDialog As System.Windows.Forms.OpenFileDialog
End Class
