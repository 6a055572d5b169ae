<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEstadisticaSelectiva
    Inherits CapaUtil.FormBaseVisual

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZFiltroGridFecha3 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab(True)
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEstadisticaSelectiva))
        Me.ConsumosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.VisitaDiasPanel = New System.Windows.Forms.Panel()
        Me.VisitaDiasEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.VisitaFechaEditor = New CapaUtil.TellaNoEditorFecha()
        Me.VisitaOptionSet = New CapaUtil.TellaNoEditorOption()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArtIniFinPanel = New System.Windows.Forms.Panel()
        Me.ArticuloInicialLabel = New System.Windows.Forms.Label()
        Me.ArtFinSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ArtIniSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ArtFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ArtIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DepIniFinPanel = New System.Windows.Forms.Panel()
        Me.DeptoFinSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptoIniSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptoFinEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.DeptoIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ClientesNoArticuloTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ArtNoConsumidoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ArticuloLabel = New System.Windows.Forms.Label()
        Me.ArtNoConsumidoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ArtNoConsumidoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DepNoConsumidoLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.DepartamentoLabel = New System.Windows.Forms.Label()
        Me.DepNoConsumidoSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DepNoConsumidoEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ActiveFiltersList = New System.Windows.Forms.ListBox()
        Me.FechaPanel = New System.Windows.Forms.Panel()
        Me.FiltrarPorClienteCheck = New CapaUtil.TellaNoEditorCheck()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ClienteIniSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FechaFinalEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ClienteIniLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.ClienteIniEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.FechaInicialEditor = New CapaUtil.TellaNoEditorFecha()
        Me.ClienteLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ResultGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.GridDataSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvancedOptionsControl = New CapaUtil.CtrlOpcionesAvanzadasUg()
        Me.CargarButton = New CapaUtil.TellaNoBotonClick()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ConsumosToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UltimasVisitasToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ArticulosConsumidosToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DepartamentosConsumidosToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ArticuloNoConsumidoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DepartamentoNoConsumidoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SalirToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.VisitaDiasPanel.SuspendLayout()
        CType(Me.VisitaDiasEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisitaFechaEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisitaOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.ArtIniFinPanel.SuspendLayout()
        CType(Me.ArtFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.DepIniFinPanel.SuspendLayout()
        CType(Me.DeptoFinEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptoIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientesNoArticuloTabPage.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ArtNoConsumidoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DepNoConsumidoEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FechaPanel.SuspendLayout()
        CType(Me.FechaFinalEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClienteIniEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicialEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.CargarButton)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Size = New System.Drawing.Size(1012, 722)
        '
        'ConsumosTabPage
        '
        Me.ConsumosTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ConsumosTabPage.Name = "UltraTabPageControl1"
        Me.ConsumosTabPage.Size = New System.Drawing.Size(779, 688)
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.VisitaDiasPanel)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(779, 688)
        '
        'VisitaDiasPanel
        '
        Me.VisitaDiasPanel.BackColor = System.Drawing.Color.White
        Me.VisitaDiasPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisitaDiasPanel.Controls.Add(Me.VisitaDiasEditor)
        Me.VisitaDiasPanel.Controls.Add(Me.Label12)
        Me.VisitaDiasPanel.Controls.Add(Me.VisitaFechaEditor)
        Me.VisitaDiasPanel.Controls.Add(Me.VisitaOptionSet)
        Me.VisitaDiasPanel.Location = New System.Drawing.Point(3, 111)
        Me.VisitaDiasPanel.Name = "Panel3"
        Me.VisitaDiasPanel.Size = New System.Drawing.Size(525, 56)
        Me.VisitaDiasPanel.TabIndex = 99
        '
        'VisitaDiasEditor
        '
        Me.VisitaDiasEditor.Location = New System.Drawing.Point(236, 6)
        Me.VisitaDiasEditor.MaskInput = "nnn"
        Me.VisitaDiasEditor.Name = "TellaNoEditorNumericoDiasVisita"
        Me.VisitaDiasEditor.Size = New System.Drawing.Size(48, 22)
        Me.VisitaDiasEditor.TabIndex = 407
        Me.VisitaDiasEditor.Value = Nothing
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(290, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 403
        Me.Label12.Text = "días"
        '
        'VisitaFechaEditor
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColorDisabled = System.Drawing.Color.White
        Me.VisitaFechaEditor.Appearance = Appearance1
        Me.VisitaFechaEditor.DataFilter = ZFiltroGridFecha1
        Me.VisitaFechaEditor.Location = New System.Drawing.Point(236, 29)
        Me.VisitaFechaEditor.Name = "TellaNoEditorFechaDiasVisitas"
        Me.VisitaFechaEditor.Size = New System.Drawing.Size(94, 22)
        Me.VisitaFechaEditor.TabIndex = 405
        '
        'VisitaOptionSet
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.VisitaOptionSet.Appearance = Appearance2
        Me.VisitaOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.VisitaOptionSet.BloquearEdicion = False
        Me.VisitaOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.VisitaOptionSet.CheckedIndex = 2
        Me.VisitaOptionSet.ItemAppearance = Appearance3
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = " Clientes que no visitan desde hace"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = " Clientes que no visitan desde"
        ValueListItem3.DataValue = CType(2, Short)
        ValueListItem3.DisplayText = "Todos los Clientes"
        Me.VisitaOptionSet.Items.Add(ValueListItem1)
        Me.VisitaOptionSet.Items.Add(ValueListItem2)
        Me.VisitaOptionSet.Items.Add(ValueListItem3)
        Me.VisitaOptionSet.ItemSpacingHorizontal = 180
        Me.VisitaOptionSet.ItemSpacingVertical = 10
        Me.VisitaOptionSet.Location = New System.Drawing.Point(8, 3)
        Me.VisitaOptionSet.Name = "TellaNoEditorOption1"
        Me.VisitaOptionSet.Size = New System.Drawing.Size(507, 47)
        Me.VisitaOptionSet.TabIndex = 404
        Me.VisitaOptionSet.Text = "Todos los Clientes"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ArtIniFinPanel)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(779, 688)
        '
        'ArtIniFinPanel
        '
        Me.ArtIniFinPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArtIniFinPanel.Controls.Add(Me.ArticuloInicialLabel)
        Me.ArtIniFinPanel.Controls.Add(Me.ArtFinSearchButton)
        Me.ArtIniFinPanel.Controls.Add(Me.ArtIniSearchButton)
        Me.ArtIniFinPanel.Controls.Add(Me.ArtFinEditor)
        Me.ArtIniFinPanel.Controls.Add(Me.ArtIniEditor)
        Me.ArtIniFinPanel.Controls.Add(Me.Label5)
        Me.ArtIniFinPanel.Location = New System.Drawing.Point(3, 119)
        Me.ArtIniFinPanel.Name = "PanelArtIniFin"
        Me.ArtIniFinPanel.Size = New System.Drawing.Size(525, 48)
        Me.ArtIniFinPanel.TabIndex = 93
        '
        'ArticuloInicialLabel
        '
        Me.ArticuloInicialLabel.AutoSize = True
        Me.ArticuloInicialLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloInicialLabel.Location = New System.Drawing.Point(7, 16)
        Me.ArticuloInicialLabel.Name = "Label6"
        Me.ArticuloInicialLabel.Size = New System.Drawing.Size(87, 15)
        Me.ArticuloInicialLabel.TabIndex = 401
        Me.ArticuloInicialLabel.Text = "Artículo Inicial"
        '
        'ArtFinSearchButton
        '
        Me.ArtFinSearchButton.CausesValidation = False
        Me.ArtFinSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArtFinSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArtFinSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArtFinSearchButton.Cfg04_WhereSQL = ""
        Me.ArtFinSearchButton.Cfg05_OrderBySQL = ""
        Me.ArtFinSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArtFinSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtFinSearchButton.Location = New System.Drawing.Point(486, 13)
        Me.ArtFinSearchButton.Name = "ArtFinBuscar"
        Me.ArtFinSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.ArtFinSearchButton.TabIndex = 406
        Me.ArtFinSearchButton.TabStop = False
        Me.ArtFinSearchButton.Text = "..."
        Me.ArtFinSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArtFinSearchButton.UseVisualStyleBackColor = True
        '
        'ArtIniSearchButton
        '
        Me.ArtIniSearchButton.CausesValidation = False
        Me.ArtIniSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArtIniSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArtIniSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArtIniSearchButton.Cfg04_WhereSQL = ""
        Me.ArtIniSearchButton.Cfg05_OrderBySQL = ""
        Me.ArtIniSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArtIniSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtIniSearchButton.Location = New System.Drawing.Point(211, 14)
        Me.ArtIniSearchButton.Name = "ArtIniBuscar"
        Me.ArtIniSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.ArtIniSearchButton.TabIndex = 405
        Me.ArtIniSearchButton.TabStop = False
        Me.ArtIniSearchButton.Text = "..."
        Me.ArtIniSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArtIniSearchButton.UseVisualStyleBackColor = True
        '
        'ArtFinEditor
        '
        Me.ArtFinEditor.Location = New System.Drawing.Point(375, 13)
        Me.ArtFinEditor.Name = "ArtFin"
        Me.ArtFinEditor.Size = New System.Drawing.Size(105, 22)
        Me.ArtFinEditor.TabIndex = 404
        Me.ArtFinEditor.Value = Nothing
        '
        'ArtIniEditor
        '
        Me.ArtIniEditor.Location = New System.Drawing.Point(100, 13)
        Me.ArtIniEditor.Name = "ArtIni"
        Me.ArtIniEditor.Size = New System.Drawing.Size(105, 22)
        Me.ArtIniEditor.TabIndex = 403
        Me.ArtIniEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(282, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 402
        Me.Label5.Text = "Artículo Final"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.DepIniFinPanel)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(779, 688)
        '
        'DepIniFinPanel
        '
        Me.DepIniFinPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepIniFinPanel.Controls.Add(Me.DeptoFinSearchButton)
        Me.DepIniFinPanel.Controls.Add(Me.DeptoIniSearchButton)
        Me.DepIniFinPanel.Controls.Add(Me.DeptoFinEditor)
        Me.DepIniFinPanel.Controls.Add(Me.DeptoIniEditor)
        Me.DepIniFinPanel.Controls.Add(Me.Label4)
        Me.DepIniFinPanel.Controls.Add(Me.Label8)
        Me.DepIniFinPanel.Location = New System.Drawing.Point(3, 119)
        Me.DepIniFinPanel.Name = "PanelDepIniFin"
        Me.DepIniFinPanel.Size = New System.Drawing.Size(525, 48)
        Me.DepIniFinPanel.TabIndex = 94
        '
        'DeptoFinSearchButton
        '
        Me.DeptoFinSearchButton.CausesValidation = False
        Me.DeptoFinSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DeptoFinSearchButton.Cfg02_TablaSQL = Nothing
        Me.DeptoFinSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DeptoFinSearchButton.Cfg04_WhereSQL = ""
        Me.DeptoFinSearchButton.Cfg05_OrderBySQL = ""
        Me.DeptoFinSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DeptoFinSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptoFinSearchButton.Location = New System.Drawing.Point(478, 13)
        Me.DeptoFinSearchButton.Name = "DeptoFinBuscar"
        Me.DeptoFinSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.DeptoFinSearchButton.TabIndex = 410
        Me.DeptoFinSearchButton.TabStop = False
        Me.DeptoFinSearchButton.Text = "..."
        Me.DeptoFinSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptoFinSearchButton.UseVisualStyleBackColor = True
        '
        'DeptoIniSearchButton
        '
        Me.DeptoIniSearchButton.CausesValidation = False
        Me.DeptoIniSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DeptoIniSearchButton.Cfg02_TablaSQL = Nothing
        Me.DeptoIniSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DeptoIniSearchButton.Cfg04_WhereSQL = ""
        Me.DeptoIniSearchButton.Cfg05_OrderBySQL = ""
        Me.DeptoIniSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DeptoIniSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptoIniSearchButton.Location = New System.Drawing.Point(215, 13)
        Me.DeptoIniSearchButton.Name = "DeptoIniBuscar"
        Me.DeptoIniSearchButton.Size = New System.Drawing.Size(35, 22)
        Me.DeptoIniSearchButton.TabIndex = 409
        Me.DeptoIniSearchButton.TabStop = False
        Me.DeptoIniSearchButton.Text = "..."
        Me.DeptoIniSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptoIniSearchButton.UseVisualStyleBackColor = True
        '
        'DeptoFinEditor
        '
        Me.DeptoFinEditor.Location = New System.Drawing.Point(404, 13)
        Me.DeptoFinEditor.Name = "DeptoFin"
        Me.DeptoFinEditor.Size = New System.Drawing.Size(68, 22)
        Me.DeptoFinEditor.TabIndex = 408
        Me.DeptoFinEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DeptoIniEditor
        '
        Me.DeptoIniEditor.Location = New System.Drawing.Point(141, 14)
        Me.DeptoIniEditor.Name = "DeptoIni"
        Me.DeptoIniEditor.Size = New System.Drawing.Size(68, 22)
        Me.DeptoIniEditor.TabIndex = 407
        Me.DeptoIniEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(281, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 15)
        Me.Label4.TabIndex = 406
        Me.Label4.Text = "Departamento Final"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 15)
        Me.Label8.TabIndex = 405
        Me.Label8.Text = "Departamento Inicial"
        '
        'ClientesNoArticuloTabPage
        '
        Me.ClientesNoArticuloTabPage.Controls.Add(Me.Panel1)
        Me.ClientesNoArticuloTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.ClientesNoArticuloTabPage.Name = "UltraTabPageControl5"
        Me.ClientesNoArticuloTabPage.Size = New System.Drawing.Size(779, 688)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ArtNoConsumidoLabel)
        Me.Panel1.Controls.Add(Me.ArticuloLabel)
        Me.Panel1.Controls.Add(Me.ArtNoConsumidoSearchButton)
        Me.Panel1.Controls.Add(Me.ArtNoConsumidoEditor)
        Me.Panel1.Location = New System.Drawing.Point(3, 119)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(525, 48)
        Me.Panel1.TabIndex = 98
        '
        'ArtNoConsumidoLabel
        '
        Me.ArtNoConsumidoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ArtNoConsumidoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArtNoConsumidoLabel.Cfg01_ControlEnlace = Nothing
        Me.ArtNoConsumidoLabel.cfg02_TablaLectura = Nothing
        Me.ArtNoConsumidoLabel.cfg03_ColumnaLectura = Nothing
        Me.ArtNoConsumidoLabel.cfg04_ColumnaMostrar = Nothing
        Me.ArtNoConsumidoLabel.Location = New System.Drawing.Point(249, 15)
        Me.ArtNoConsumidoLabel.Name = "TellaNoLabelAsociadoArtNoConsumido"
        Me.ArtNoConsumidoLabel.Size = New System.Drawing.Size(266, 21)
        Me.ArtNoConsumidoLabel.TabIndex = 406
        Me.ArtNoConsumidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ArtNoConsumidoLabel.UseMnemonic = False
        '
        'ArticuloLabel
        '
        Me.ArticuloLabel.AutoSize = True
        Me.ArticuloLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticuloLabel.Location = New System.Drawing.Point(11, 18)
        Me.ArticuloLabel.Name = "Label9"
        Me.ArticuloLabel.Size = New System.Drawing.Size(51, 15)
        Me.ArticuloLabel.TabIndex = 401
        Me.ArticuloLabel.Text = "Artículo"
        '
        'ArtNoConsumidoSearchButton
        '
        Me.ArtNoConsumidoSearchButton.CausesValidation = False
        Me.ArtNoConsumidoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ArtNoConsumidoSearchButton.Cfg02_TablaSQL = Nothing
        Me.ArtNoConsumidoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ArtNoConsumidoSearchButton.Cfg04_WhereSQL = ""
        Me.ArtNoConsumidoSearchButton.Cfg05_OrderBySQL = ""
        Me.ArtNoConsumidoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ArtNoConsumidoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtNoConsumidoSearchButton.Location = New System.Drawing.Point(213, 15)
        Me.ArtNoConsumidoSearchButton.Name = "TellaNoBuscadorArtNoConsumido"
        Me.ArtNoConsumidoSearchButton.Size = New System.Drawing.Size(30, 20)
        Me.ArtNoConsumidoSearchButton.TabIndex = 405
        Me.ArtNoConsumidoSearchButton.TabStop = False
        Me.ArtNoConsumidoSearchButton.Text = "..."
        Me.ArtNoConsumidoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArtNoConsumidoSearchButton.UseVisualStyleBackColor = True
        '
        'ArtNoConsumidoEditor
        '
        Appearance4.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance4.BackColorDisabled = System.Drawing.Color.WhiteSmoke
        Me.ArtNoConsumidoEditor.Appearance = Appearance4
        Me.ArtNoConsumidoEditor.Location = New System.Drawing.Point(82, 14)
        Me.ArtNoConsumidoEditor.Name = "TellaNoArtNoConsumido"
        Me.ArtNoConsumidoEditor.ReadOnly = True
        Me.ArtNoConsumidoEditor.Size = New System.Drawing.Size(125, 22)
        Me.ArtNoConsumidoEditor.TabIndex = 403
        Me.ArtNoConsumidoEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(2, 32)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(779, 688)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DepNoConsumidoLabel)
        Me.Panel2.Controls.Add(Me.DepartamentoLabel)
        Me.Panel2.Controls.Add(Me.DepNoConsumidoSearchButton)
        Me.Panel2.Controls.Add(Me.DepNoConsumidoEditor)
        Me.Panel2.Location = New System.Drawing.Point(3, 119)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(525, 48)
        Me.Panel2.TabIndex = 99
        '
        'DepNoConsumidoLabel
        '
        Me.DepNoConsumidoLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DepNoConsumidoLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepNoConsumidoLabel.Cfg01_ControlEnlace = Nothing
        Me.DepNoConsumidoLabel.cfg02_TablaLectura = Nothing
        Me.DepNoConsumidoLabel.cfg03_ColumnaLectura = Nothing
        Me.DepNoConsumidoLabel.cfg04_ColumnaMostrar = Nothing
        Me.DepNoConsumidoLabel.Location = New System.Drawing.Point(203, 14)
        Me.DepNoConsumidoLabel.Name = "TellaNoLabelAsociadoDepNoConsumido"
        Me.DepNoConsumidoLabel.Size = New System.Drawing.Size(313, 22)
        Me.DepNoConsumidoLabel.TabIndex = 406
        Me.DepNoConsumidoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepNoConsumidoLabel.UseMnemonic = False
        '
        'DepartamentoLabel
        '
        Me.DepartamentoLabel.AutoSize = True
        Me.DepartamentoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartamentoLabel.Location = New System.Drawing.Point(7, 18)
        Me.DepartamentoLabel.Name = "Label10"
        Me.DepartamentoLabel.Size = New System.Drawing.Size(88, 15)
        Me.DepartamentoLabel.TabIndex = 401
        Me.DepartamentoLabel.Text = "Departamento"
        '
        'DepNoConsumidoSearchButton
        '
        Me.DepNoConsumidoSearchButton.CausesValidation = False
        Me.DepNoConsumidoSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DepNoConsumidoSearchButton.Cfg02_TablaSQL = Nothing
        Me.DepNoConsumidoSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DepNoConsumidoSearchButton.Cfg04_WhereSQL = ""
        Me.DepNoConsumidoSearchButton.Cfg05_OrderBySQL = ""
        Me.DepNoConsumidoSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DepNoConsumidoSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepNoConsumidoSearchButton.Location = New System.Drawing.Point(167, 14)
        Me.DepNoConsumidoSearchButton.Name = "TellaNoBuscadorDepNoConsumido"
        Me.DepNoConsumidoSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.DepNoConsumidoSearchButton.TabIndex = 405
        Me.DepNoConsumidoSearchButton.TabStop = False
        Me.DepNoConsumidoSearchButton.Text = "..."
        Me.DepNoConsumidoSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DepNoConsumidoSearchButton.UseVisualStyleBackColor = True
        '
        'DepNoConsumidoEditor
        '
        Appearance5.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance5.BackColorDisabled = System.Drawing.Color.WhiteSmoke
        Me.DepNoConsumidoEditor.Appearance = Appearance5
        Me.DepNoConsumidoEditor.Location = New System.Drawing.Point(101, 14)
        Me.DepNoConsumidoEditor.Name = "TellaNoDepNoConsumido"
        Me.DepNoConsumidoEditor.ReadOnly = True
        Me.DepNoConsumidoEditor.Size = New System.Drawing.Size(60, 22)
        Me.DepNoConsumidoEditor.TabIndex = 403
        Me.DepNoConsumidoEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.Label3.Location = New System.Drawing.Point(534, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(247, 22)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Filtros Activos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActiveFiltersList
        '
        Me.ActiveFiltersList.FormattingEnabled = True
        Me.ActiveFiltersList.ItemHeight = 15
        Me.ActiveFiltersList.Location = New System.Drawing.Point(534, 28)
        Me.ActiveFiltersList.Name = "ListBox1"
        Me.ActiveFiltersList.Size = New System.Drawing.Size(247, 139)
        Me.ActiveFiltersList.TabIndex = 93
        '
        'FechaPanel
        '
        Me.FechaPanel.BackColor = System.Drawing.Color.White
        Me.FechaPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FechaPanel.Controls.Add(Me.FiltrarPorClienteCheck)
        Me.FechaPanel.Controls.Add(Me.Label1)
        Me.FechaPanel.Controls.Add(Me.ClienteIniSearchButton)
        Me.FechaPanel.Controls.Add(Me.FechaFinalEditor)
        Me.FechaPanel.Controls.Add(Me.ClienteIniLabel)
        Me.FechaPanel.Controls.Add(Me.ClienteIniEditor)
        Me.FechaPanel.Controls.Add(Me.FechaInicialEditor)
        Me.FechaPanel.Controls.Add(Me.ClienteLabel)
        Me.FechaPanel.Controls.Add(Me.Label2)
        Me.FechaPanel.Location = New System.Drawing.Point(3, 3)
        Me.FechaPanel.Name = "PanelFecha"
        Me.FechaPanel.Size = New System.Drawing.Size(525, 164)
        Me.FechaPanel.TabIndex = 11
        '
        'FiltrarPorClienteCheck
        '
        Appearance6.BackColorDisabled = System.Drawing.Color.Transparent
        Me.FiltrarPorClienteCheck.Appearance = Appearance6
        Me.FiltrarPorClienteCheck.BackColor = System.Drawing.Color.Transparent
        Me.FiltrarPorClienteCheck.BitAsociado = 0
        Me.FiltrarPorClienteCheck.BloquearEdicion = False
        Me.FiltrarPorClienteCheck.Location = New System.Drawing.Point(14, 45)
        Me.FiltrarPorClienteCheck.Name = "TellaNoEditorCheckFiltrarPorCliente"
        Me.FiltrarPorClienteCheck.Size = New System.Drawing.Size(120, 20)
        Me.FiltrarPorClienteCheck.TabIndex = 399
        Me.FiltrarPorClienteCheck.Text = "Filtrar por Cliente"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Fecha Inicial "
        '
        'ClienteIniSearchButton
        '
        Me.ClienteIniSearchButton.CausesValidation = False
        Me.ClienteIniSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ClienteIniSearchButton.Cfg02_TablaSQL = Nothing
        Me.ClienteIniSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ClienteIniSearchButton.Cfg04_WhereSQL = ""
        Me.ClienteIniSearchButton.Cfg05_OrderBySQL = ""
        Me.ClienteIniSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ClienteIniSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteIniSearchButton.Location = New System.Drawing.Point(156, 74)
        Me.ClienteIniSearchButton.Name = "CliIniBuscar"
        Me.ClienteIniSearchButton.Size = New System.Drawing.Size(30, 22)
        Me.ClienteIniSearchButton.TabIndex = 398
        Me.ClienteIniSearchButton.TabStop = False
        Me.ClienteIniSearchButton.Text = "..."
        Me.ClienteIniSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClienteIniSearchButton.UseVisualStyleBackColor = True
        '
        'FechaFinalEditor
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Me.FechaFinalEditor.Appearance = Appearance7
        Me.FechaFinalEditor.DataFilter = ZFiltroGridFecha2
        Me.FechaFinalEditor.Location = New System.Drawing.Point(417, 13)
        Me.FechaFinalEditor.Name = "TellaNoEditorFecha2"
        Me.FechaFinalEditor.Size = New System.Drawing.Size(98, 22)
        Me.FechaFinalEditor.TabIndex = 2
        '
        'ClienteIniLabel
        '
        Me.ClienteIniLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClienteIniLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClienteIniLabel.Cfg01_ControlEnlace = Nothing
        Me.ClienteIniLabel.cfg02_TablaLectura = Nothing
        Me.ClienteIniLabel.cfg03_ColumnaLectura = Nothing
        Me.ClienteIniLabel.cfg04_ColumnaMostrar = Nothing
        Me.ClienteIniLabel.Location = New System.Drawing.Point(192, 74)
        Me.ClienteIniLabel.Name = "CAClienteIni"
        Me.ClienteIniLabel.Size = New System.Drawing.Size(323, 22)
        Me.ClienteIniLabel.TabIndex = 397
        Me.ClienteIniLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClienteIniLabel.UseMnemonic = False
        '
        'ClienteIniEditor
        '
        Me.ClienteIniEditor.Location = New System.Drawing.Point(82, 74)
        Me.ClienteIniEditor.Name = "CliIni"
        Me.ClienteIniEditor.Size = New System.Drawing.Size(68, 22)
        Me.ClienteIniEditor.TabIndex = 4
        Me.ClienteIniEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'FechaInicialEditor
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicialEditor.Appearance = Appearance8
        Me.FechaInicialEditor.DataFilter = ZFiltroGridFecha3
        Me.FechaInicialEditor.Location = New System.Drawing.Point(96, 13)
        Me.FechaInicialEditor.Name = "TellaNoEditorFecha1"
        Me.FechaInicialEditor.Size = New System.Drawing.Size(104, 22)
        Me.FechaInicialEditor.TabIndex = 1
        '
        'ClienteLabel
        '
        Me.ClienteLabel.AutoSize = True
        Me.ClienteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClienteLabel.Location = New System.Drawing.Point(11, 78)
        Me.ClienteLabel.Name = "Label7"
        Me.ClienteLabel.Size = New System.Drawing.Size(46, 15)
        Me.ClienteLabel.TabIndex = 0
        Me.ClienteLabel.Text = "Cliente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(340, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fecha Final"
        '
        'GridPanel
        '
        Me.GridPanel.Controls.Add(Me.ResultGrid)
        Me.GridPanel.Controls.Add(Me.AdvancedOptionsControl)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridPanel.Location = New System.Drawing.Point(0, 208)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(779, 480)
        Me.GridPanel.TabIndex = 5
        '
        'ResultGrid
        '
        Me.ResultGrid.DataSource = Me.GridDataSource
        Me.ResultGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultGrid.DisplayLayout.ColumnChooserEnabled = Infragistics.Win.DefaultableBoolean.[True]
        Me.ResultGrid.DisplayLayout.GroupByBox.Hidden = True
        Me.ResultGrid.DisplayLayout.GroupByBox.Prompt = "Arrastre columnas para agrupar"
        Appearance9.BackColor = System.Drawing.Color.Navy
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.ResultGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.ResultGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ResultGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ResultGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultGrid.DisplayLayout.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResultGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ResultGrid.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        Me.ResultGrid.DisplayLayout.Override.ColumnSizingArea = Infragistics.Win.UltraWinGrid.ColumnSizingArea.EntireColumn
        Appearance10.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(192, 192, 0)
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(92, 92, 0)
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultGrid.DisplayLayout.Override.FixedHeaderAppearance = Appearance10
        Me.ResultGrid.DisplayLayout.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
        Appearance11.BackColor = System.Drawing.Color.Lavender
        Appearance11.BackColor2 = System.Drawing.Color.SlateGray
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.SizeInPoints = 9.0!
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ResultGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.ResultGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance12.BackColor = System.Drawing.Color.White
        Me.ResultGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Me.ResultGrid.DisplayLayout.Override.RowAppearance = Appearance13
        Me.ResultGrid.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.ColumnChooserButton
        Me.ResultGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ResultGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ResultGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ResultGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultGrid.Location = New System.Drawing.Point(0, 0)
        Me.ResultGrid.Name = "UltraGrid1"
        Me.ResultGrid.Size = New System.Drawing.Size(779, 449)
        Me.ResultGrid.TabIndex = 92
        Me.ResultGrid.Text = "UltraGrid1"
        '
        'AdvancedOptionsControl
        '
        Me.AdvancedOptionsControl.DescripcionConsulta = ""
        Me.AdvancedOptionsControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AdvancedOptionsControl.Location = New System.Drawing.Point(0, 449)
        Me.AdvancedOptionsControl.Name = "CtrlOpcionesAvanzadasUg1"
        Me.AdvancedOptionsControl.Size = New System.Drawing.Size(779, 31)
        Me.AdvancedOptionsControl.TabIndex = 91
        Me.AdvancedOptionsControl.TecladoEnDialogFiltros = False
        '
        'CargarButton
        '
        Me.CargarButton.CausesValidation = False
        Me.CargarButton.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CargarButton.Location = New System.Drawing.Point(563, 203)
        Me.CargarButton.Name = "ButtonCargar"
        Me.CargarButton.Size = New System.Drawing.Size(196, 33)
        Me.CargarButton.TabIndex = 10
        Me.CargarButton.TabStop = False
        Me.CargarButton.Text = "Cargar"
        Me.CargarButton.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance14.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.FontData.SizeInPoints = 14.0!
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.MainTabControl.ActiveTabAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Me.MainTabControl.ClientAreaAppearance = Appearance16
        Me.MainTabControl.Controls.Add(Me.ConsumosTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl3)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl4)
        Me.MainTabControl.Controls.Add(Me.ClientesNoArticuloTabPage)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl6)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(229, 0)
        Me.MainTabControl.MaxVisibleTabRows = 1
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.ActiveFiltersList, Me.FechaPanel, Me.GridPanel})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(783, 722)
        Me.MainTabControl.TabIndex = 0
        Me.MainTabControl.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.MultiRowSizeToFit
        UltraTab1.TabPage = Me.ConsumosTabPage
        UltraTab1.Text = "Consumo de Clientes"
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "Últimas Visitas"
        UltraTab2.Visible = False
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Artículos Consumidos por Cliente"
        UltraTab3.Visible = False
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Departamentos Consumidos por Cliente"
        UltraTab4.Visible = False
        UltraTab5.TabPage = Me.ClientesNoArticuloTabPage
        UltraTab5.Text = "Clientes que NO Consumen Artículo"
        UltraTab5.Visible = False
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Clientes que NO Consumen Departamento"
        UltraTab6.Visible = False
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.MainTabControl.TabsPerRow = 1
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.Label3)
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.ActiveFiltersList)
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.FechaPanel)
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GridPanel)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(779, 688)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.AutoSize = False
        Me.MainToolStrip.BackColor = System.Drawing.Color.FromArgb(30, 30, 30)
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Left
        Me.MainToolStrip.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConsumosToolStripButton, Me.UltimasVisitasToolStripButton, Me.FirstSeparator, Me.ArticulosConsumidosToolStripButton, Me.DepartamentosConsumidosToolStripButton, Me.SecondSeparator, Me.ArticuloNoConsumidoToolStripButton, Me.DepartamentoNoConsumidoToolStripButton, Me.SalirToolStripButton})
        Me.MainToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.Size = New System.Drawing.Size(229, 722)
        Me.MainToolStrip.TabIndex = 96
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'ConsumosToolStripButton
        '
        Me.ConsumosToolStripButton.AutoSize = False
        Me.ConsumosToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.ConsumosToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ConsumosToolStripButton.Image = CType(resources.GetObject("ToolStripConsumos.Image"), System.Drawing.Image)
        Me.ConsumosToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConsumosToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ConsumosToolStripButton.Name = "ToolStripConsumos"
        Me.ConsumosToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.ConsumosToolStripButton.Tag = "0"
        Me.ConsumosToolStripButton.Text = "Consumos"
        Me.ConsumosToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'UltimasVisitasToolStripButton
        '
        Me.UltimasVisitasToolStripButton.AutoSize = False
        Me.UltimasVisitasToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.UltimasVisitasToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.UltimasVisitasToolStripButton.Image = CType(resources.GetObject("ToolStripUltimasVisitas.Image"), System.Drawing.Image)
        Me.UltimasVisitasToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UltimasVisitasToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.UltimasVisitasToolStripButton.Name = "ToolStripUltimasVisitas"
        Me.UltimasVisitasToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.UltimasVisitasToolStripButton.Tag = "1"
        Me.UltimasVisitasToolStripButton.Text = "Últimas Visitas"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstSeparator.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.FirstSeparator.Name = "ToolStripSeparator2"
        Me.FirstSeparator.Size = New System.Drawing.Size(227, 6)
        '
        'ArticulosConsumidosToolStripButton
        '
        Me.ArticulosConsumidosToolStripButton.AutoSize = False
        Me.ArticulosConsumidosToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.ArticulosConsumidosToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ArticulosConsumidosToolStripButton.Image = CType(resources.GetObject("ToolStripArticulosConsumidos.Image"), System.Drawing.Image)
        Me.ArticulosConsumidosToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ArticulosConsumidosToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ArticulosConsumidosToolStripButton.Name = "ToolStripArticulosConsumidos"
        Me.ArticulosConsumidosToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.ArticulosConsumidosToolStripButton.Tag = "2"
        Me.ArticulosConsumidosToolStripButton.Text = "Artículos Consumidos"
        '
        'DepartamentosConsumidosToolStripButton
        '
        Me.DepartamentosConsumidosToolStripButton.AutoSize = False
        Me.DepartamentosConsumidosToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.DepartamentosConsumidosToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DepartamentosConsumidosToolStripButton.Image = CType(resources.GetObject("ToolStripDepartamentosConsumidos.Image"), System.Drawing.Image)
        Me.DepartamentosConsumidosToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DepartamentosConsumidosToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.DepartamentosConsumidosToolStripButton.Name = "ToolStripDepartamentosConsumidos"
        Me.DepartamentosConsumidosToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.DepartamentosConsumidosToolStripButton.Tag = "3"
        Me.DepartamentosConsumidosToolStripButton.Text = "Departamentos Consumidos"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondSeparator.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.SecondSeparator.Name = "ToolStripSeparator1"
        Me.SecondSeparator.Size = New System.Drawing.Size(227, 6)
        '
        'ArticuloNoConsumidoToolStripButton
        '
        Me.ArticuloNoConsumidoToolStripButton.AutoSize = False
        Me.ArticuloNoConsumidoToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.ArticuloNoConsumidoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ArticuloNoConsumidoToolStripButton.Image = CType(resources.GetObject("ToolStripArticulosNoConsumidos.Image"), System.Drawing.Image)
        Me.ArticuloNoConsumidoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ArticuloNoConsumidoToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.ArticuloNoConsumidoToolStripButton.Name = "ToolStripArticulosNoConsumidos"
        Me.ArticuloNoConsumidoToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.ArticuloNoConsumidoToolStripButton.Tag = "4"
        Me.ArticuloNoConsumidoToolStripButton.Text = "Artículo NO Consumido"
        '
        'DepartamentoNoConsumidoToolStripButton
        '
        Me.DepartamentoNoConsumidoToolStripButton.AutoSize = False
        Me.DepartamentoNoConsumidoToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.DepartamentoNoConsumidoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DepartamentoNoConsumidoToolStripButton.Image = CType(resources.GetObject("ToolStripDepartamentosNoConsumidos.Image"), System.Drawing.Image)
        Me.DepartamentoNoConsumidoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DepartamentoNoConsumidoToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.DepartamentoNoConsumidoToolStripButton.Name = "ToolStripDepartamentosNoConsumidos"
        Me.DepartamentoNoConsumidoToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.DepartamentoNoConsumidoToolStripButton.Tag = "5"
        Me.DepartamentoNoConsumidoToolStripButton.Text = "Departamento NO Consumido"
        '
        'SalirToolStripButton
        '
        Me.SalirToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SalirToolStripButton.AutoSize = False
        Me.SalirToolStripButton.BackColor = System.Drawing.Color.FromArgb(255, 130, 0)
        Me.SalirToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SalirToolStripButton.Margin = New System.Windows.Forms.Padding(0, 10, 0, 100)
        Me.SalirToolStripButton.Name = "ToolStripSalir"
        Me.SalirToolStripButton.Size = New System.Drawing.Size(217, 50)
        Me.SalirToolStripButton.Tag = "-1"
        Me.SalirToolStripButton.Text = "Salir"
        '
        'FormEstadisticaSelectiva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 722)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "FormEstadisticaSelectiva"
        Me.Text = "Estadística Selectiva"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.VisitaDiasPanel.ResumeLayout(False)
        Me.VisitaDiasPanel.PerformLayout()
        CType(Me.VisitaDiasEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisitaFechaEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisitaOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.ArtIniFinPanel.ResumeLayout(False)
        Me.ArtIniFinPanel.PerformLayout()
        CType(Me.ArtFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.DepIniFinPanel.ResumeLayout(False)
        Me.DepIniFinPanel.PerformLayout()
        CType(Me.DeptoFinEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptoIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientesNoArticuloTabPage.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ArtNoConsumidoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DepNoConsumidoEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FechaPanel.ResumeLayout(False)
        Me.FechaPanel.PerformLayout()
        CType(Me.FechaFinalEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClienteIniEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicialEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ConsumosTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FechaFinalEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaInicialEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridDataSource As System.Windows.Forms.BindingSource
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ClientesNoArticuloTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FechaPanel As System.Windows.Forms.Panel
    Friend WithEvents AdvancedOptionsControl As CapaUtil.CtrlOpcionesAvanzadasUg
    Friend WithEvents ResultGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ActiveFiltersList As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ClienteIniSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ClienteIniLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ClienteIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClienteLabel As System.Windows.Forms.Label
    Friend WithEvents ArtFinSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArtIniSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArtFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArtIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ArticuloInicialLabel As System.Windows.Forms.Label
    Friend WithEvents DepIniFinPanel As System.Windows.Forms.Panel
    Friend WithEvents DeptoFinSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptoIniSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptoFinEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DeptoIniEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ArtIniFinPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ArticuloLabel As System.Windows.Forms.Label
    Friend WithEvents ArtNoConsumidoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArtNoConsumidoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArtNoConsumidoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DepNoConsumidoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents DepartamentoLabel As System.Windows.Forms.Label
    Friend WithEvents DepNoConsumidoSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepNoConsumidoEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents VisitaDiasPanel As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents VisitaFechaEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents VisitaOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents VisitaDiasEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ConsumosToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ArticulosConsumidosToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DepartamentosConsumidosToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DepartamentoNoConsumidoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SalirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ArticuloNoConsumidoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltimasVisitasToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FiltrarPorClienteCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents CargarButton As CapaUtil.TellaNoBotonClick
End Class
