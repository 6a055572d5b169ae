<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrinterConsoleForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TellaNoRadioButton_Fija As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim TellaNoRadioButton_Variable As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ImpresorasConsolaTPV", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoImpresora")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AsignacionImpresora")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado", -1, 1186941360, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoSustitucion")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpresoraDelTPV")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoConexion")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ImpresorasConsolaTPV", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoImpresora")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AsignacionImpresora")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado", -1, 1186941360, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoSustitucion")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpresoraDelTPV")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoConexion")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ImpresorasConsolaTPV", -1)
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoImpresora")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AsignacionImpresora")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado", -1, 1186941360, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodigoSustitucion")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImpresoraDelTPV")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EstadoConexion")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.PrinterDataSet = New CapaDatos.DsImpresoras()
        Me.PrinterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ClearOnExitOption = New CapaUtil.TellaNoEditorOption()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TestButton = New CapaRecursos.BotonNaranja()
        Me.InitializeButton = New CapaRecursos.BotonNaranja()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.PrinterInfoStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ShowAllPrintersCheckBox = New System.Windows.Forms.CheckBox()
        Me.ActivateDeactivatedButton = New CapaRecursos.BotonGris()
        Me.ActivateReplacedButton = New CapaRecursos.BotonNaranja()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DeactivatedPrintersGrid = New CapaUtil.TellaNoGrid()
        Me.ReplacedPrintersLabel = New System.Windows.Forms.Label()
        Me.ActivePrintersLabel = New System.Windows.Forms.Label()
        Me.DeactivateButton = New CapaRecursos.BotonNaranja()
        Me.ReplacedPrintersGrid = New CapaUtil.TellaNoGrid()
        Me.ReplaceButton = New CapaRecursos.BotonGris()
        Me.ActivePrintersGrid = New CapaUtil.TellaNoGrid()
        Me.ActivePrintersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScrollEndButton = New CapaRecursos.BotonNaranja()
        Me.ScrollDownButton = New CapaRecursos.BotonNaranja()
        Me.ScrollUpButton = New CapaRecursos.BotonNaranja()
        Me.ScrollStartButton = New CapaRecursos.BotonNaranja()
        Me.ExitButton = New CapaRecursos.BotonNaranja()
        Me.InitializeConfigButton = New CapaRecursos.BotonNaranja()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.PrinterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrinterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        CType(Me.ClearOnExitOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsPanel.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        CType(Me.DeactivatedPrintersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReplacedPrintersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivePrintersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivePrintersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.InitializeConfigButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 569)
        Me.PanelPie.Size = New System.Drawing.Size(963, 61)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(963, 630)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'PrinterDataSet
        '
        Me.PrinterDataSet.DataSetName = "DsImpresoras"
        Me.PrinterDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrinterBindingSource
        '
        Me.PrinterBindingSource.DataMember = "ImpresorasConsolaTPV"
        Me.PrinterBindingSource.DataSource = Me.PrinterDataSet
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.ClearOnExitOption)
        Me.GridPanel.Controls.Add(Me.OptionsPanel)
        Me.GridPanel.Controls.Add(Me.StatusBar)
        Me.GridPanel.Controls.Add(Me.ShowAllPrintersCheckBox)
        Me.GridPanel.Controls.Add(Me.ActivateDeactivatedButton)
        Me.GridPanel.Controls.Add(Me.ActivateReplacedButton)
        Me.GridPanel.Controls.Add(Me.Label2)
        Me.GridPanel.Controls.Add(Me.DeactivatedPrintersGrid)
        Me.GridPanel.Controls.Add(Me.ReplacedPrintersLabel)
        Me.GridPanel.Controls.Add(Me.ActivePrintersLabel)
        Me.GridPanel.Controls.Add(Me.DeactivateButton)
        Me.GridPanel.Controls.Add(Me.ReplacedPrintersGrid)
        Me.GridPanel.Controls.Add(Me.ReplaceButton)
        Me.GridPanel.Controls.Add(Me.ActivePrintersGrid)
        Me.GridPanel.Controls.Add(Me.ScrollEndButton)
        Me.GridPanel.Controls.Add(Me.ScrollDownButton)
        Me.GridPanel.Controls.Add(Me.ScrollUpButton)
        Me.GridPanel.Controls.Add(Me.ScrollStartButton)
        Me.GridPanel.Location = New System.Drawing.Point(11, 7)
        Me.GridPanel.Name = "PanelGrid"
        Me.GridPanel.Size = New System.Drawing.Size(941, 554)
        Me.GridPanel.TabIndex = 24
        '
        'ClearOnExitOption
        '
        Appearance17.BackColorDisabled = System.Drawing.Color.Transparent
        Me.ClearOnExitOption.Appearance = Appearance17
        Me.ClearOnExitOption.BackColor = System.Drawing.Color.Transparent
        Me.ClearOnExitOption.BloquearEdicion = False
        Me.ClearOnExitOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClearOnExitOption.CheckedIndex = 0
        Me.ClearOnExitOption.ItemAppearance = Appearance18
        Me.ClearOnExitOption.ItemOrigin = New System.Drawing.Point(5, 2)
        TellaNoRadioButton_Fija.DataValue = 1
        TellaNoRadioButton_Fija.DisplayText = "Borrar configuración al salir de la pantalla de ventas"
        TellaNoRadioButton_Variable.DataValue = 2
        TellaNoRadioButton_Variable.DisplayText = "Borrar configuración al salir de la aplicación"
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "No borrar"
        Me.ClearOnExitOption.Items.Add(TellaNoRadioButton_Fija)
        Me.ClearOnExitOption.Items.Add(TellaNoRadioButton_Variable)
        Me.ClearOnExitOption.Items.Add(ValueListItem1)
        Me.ClearOnExitOption.ItemSpacingHorizontal = 5
        Me.ClearOnExitOption.Location = New System.Drawing.Point(478, 448)
        Me.ClearOnExitOption.Name = "TellaNoEditorOptionTipoBorrado"
        Me.ClearOnExitOption.Size = New System.Drawing.Size(453, 70)
        Me.ClearOnExitOption.TabIndex = 34
        Me.ClearOnExitOption.Text = "Borrar configuración al salir de la pantalla de ventas"
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.White
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.Label3)
        Me.OptionsPanel.Controls.Add(Me.TestButton)
        Me.OptionsPanel.Controls.Add(Me.InitializeButton)
        Me.OptionsPanel.Location = New System.Drawing.Point(14, 448)
        Me.OptionsPanel.Name = "Panel1"
        Me.OptionsPanel.Size = New System.Drawing.Size(398, 70)
        Me.OptionsPanel.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(31, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 50)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Opciones de Selección"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestButton
        '
        Me.TestButton.BackColor = System.Drawing.Color.Transparent
        Me.TestButton.ConHover = True
        Me.TestButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.TestButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.TestButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.TestButton.Image = Nothing
        Me.TestButton.Location = New System.Drawing.Point(162, 12)
        Me.TestButton.Name = "BotonNaranjaProbar"
        Me.TestButton.Size = New System.Drawing.Size(106, 47)
        Me.TestButton.TabIndex = 29
        Me.TestButton.Text = "Probar"
        Me.TestButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitializeButton
        '
        Me.InitializeButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeButton.ConHover = True
        Me.InitializeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.InitializeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.InitializeButton.Image = Nothing
        Me.InitializeButton.Location = New System.Drawing.Point(274, 12)
        Me.InitializeButton.Name = "BotonNaranjaInicializar"
        Me.InitializeButton.Size = New System.Drawing.Size(92, 47)
        Me.InitializeButton.TabIndex = 30
        Me.InitializeButton.Text = "Inicializar"
        Me.InitializeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusBar
        '
        Me.StatusBar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrinterInfoStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 530)
        Me.StatusBar.Name = "StatusStrip1"
        Me.StatusBar.Size = New System.Drawing.Size(939, 22)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.TabIndex = 32
        Me.StatusBar.Text = "StatusStrip1"
        '
        'PrinterInfoStatusLabel
        '
        Me.PrinterInfoStatusLabel.Name = "ToolStripStatusLabelInfoImpresora"
        Me.PrinterInfoStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'ShowAllPrintersCheckBox
        '
        Me.ShowAllPrintersCheckBox.AutoSize = True
        Me.ShowAllPrintersCheckBox.Location = New System.Drawing.Point(14, 422)
        Me.ShowAllPrintersCheckBox.Name = "CheckBoxMostraImpresoras"
        Me.ShowAllPrintersCheckBox.Size = New System.Drawing.Size(238, 22)
        Me.ShowAllPrintersCheckBox.TabIndex = 31
        Me.ShowAllPrintersCheckBox.Text = "Mostrar Todas Las Impresoras"
        Me.ShowAllPrintersCheckBox.UseVisualStyleBackColor = True
        '
        'ActivateDeactivatedButton
        '
        Me.ActivateDeactivatedButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateDeactivatedButton.ConFoco = False
        Me.ActivateDeactivatedButton.ConHover = True
        Me.ActivateDeactivatedButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateDeactivatedButton.Letra = ""
        Me.ActivateDeactivatedButton.Location = New System.Drawing.Point(419, 341)
        Me.ActivateDeactivatedButton.Name = "BotonGrisActivarDesactivada"
        Me.ActivateDeactivatedButton.Size = New System.Drawing.Size(50, 76)
        Me.ActivateDeactivatedButton.TabIndex = 29
        Me.ActivateDeactivatedButton.Text = "<<"
        Me.ActivateDeactivatedButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActivateReplacedButton
        '
        Me.ActivateReplacedButton.BackColor = System.Drawing.Color.Transparent
        Me.ActivateReplacedButton.ConHover = True
        Me.ActivateReplacedButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ActivateReplacedButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ActivateReplacedButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivateReplacedButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ActivateReplacedButton.Image = Nothing
        Me.ActivateReplacedButton.Location = New System.Drawing.Point(419, 131)
        Me.ActivateReplacedButton.Name = "BotonNaranjaActivarSustituida"
        Me.ActivateReplacedButton.Size = New System.Drawing.Size(50, 76)
        Me.ActivateReplacedButton.TabIndex = 28
        Me.ActivateReplacedButton.Text = "<<"
        Me.ActivateReplacedButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(419, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(454, 23)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Impresoras Desactivadas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeactivatedPrintersGrid
        '
        Me.DeactivatedPrintersGrid.ArribaAbajo = False
        Me.DeactivatedPrintersGrid.AsignarLayoutEdicion = True
        Me.DeactivatedPrintersGrid.AsignarLayoutLectura = True
        Me.DeactivatedPrintersGrid.BloquearEdicion = True
        Me.DeactivatedPrintersGrid.DataSource = Me.PrinterBindingSource
        Me.DeactivatedPrintersGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.Caption = "Código"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 59
        UltraGridColumn2.Header.Caption = "Descripción"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 318
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.Width = 129
        UltraGridColumn9.Header.Caption = "Sustitución"
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridColumn11.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand1.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand1.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand1.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand1.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.GroupByRowDescriptionMask = "[value]"
        UltraGridBand1.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        UltraGridBand1.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Collapsed
        Me.DeactivatedPrintersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DeactivatedPrintersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DeactivatedPrintersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.DeactivatedPrintersGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.DeactivatedPrintersGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.BackColor2 = System.Drawing.Color.SlateGray
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Lavender
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.RowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance5.BackColor = System.Drawing.Color.SlateGray
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Me.DeactivatedPrintersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance5
        Me.DeactivatedPrintersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.DeactivatedPrintersGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DeactivatedPrintersGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.DeactivatedPrintersGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.DeactivatedPrintersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeactivatedPrintersGrid.Location = New System.Drawing.Point(478, 250)
        Me.DeactivatedPrintersGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.DeactivatedPrintersGrid.Name = "DesactivadasTellaNoGrid"
        Me.DeactivatedPrintersGrid.Size = New System.Drawing.Size(395, 167)
        Me.DeactivatedPrintersGrid.TabIndex = 21
        '
        'ReplacedPrintersLabel
        '
        Me.ReplacedPrintersLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ReplacedPrintersLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReplacedPrintersLabel.Location = New System.Drawing.Point(419, 11)
        Me.ReplacedPrintersLabel.Name = "Label1"
        Me.ReplacedPrintersLabel.Size = New System.Drawing.Size(457, 23)
        Me.ReplacedPrintersLabel.TabIndex = 20
        Me.ReplacedPrintersLabel.Text = "Impresoras Sustituidas"
        Me.ReplacedPrintersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActivePrintersLabel
        '
        Me.ActivePrintersLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ActivePrintersLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActivePrintersLabel.Location = New System.Drawing.Point(14, 11)
        Me.ActivePrintersLabel.Name = "LabelImpActivas"
        Me.ActivePrintersLabel.Size = New System.Drawing.Size(398, 23)
        Me.ActivePrintersLabel.TabIndex = 19
        Me.ActivePrintersLabel.Text = "Impresoras Activas"
        Me.ActivePrintersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeactivateButton
        '
        Me.DeactivateButton.BackColor = System.Drawing.Color.Transparent
        Me.DeactivateButton.ConHover = True
        Me.DeactivateButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeactivateButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.DeactivateButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeactivateButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.DeactivateButton.Image = Nothing
        Me.DeactivateButton.Location = New System.Drawing.Point(419, 250)
        Me.DeactivateButton.Name = "BotonNaranjaDesactivar"
        Me.DeactivateButton.Size = New System.Drawing.Size(50, 76)
        Me.DeactivateButton.TabIndex = 27
        Me.DeactivateButton.Text = ">>"
        Me.DeactivateButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReplacedPrintersGrid
        '
        Me.ReplacedPrintersGrid.ArribaAbajo = False
        Me.ReplacedPrintersGrid.AsignarLayoutEdicion = True
        Me.ReplacedPrintersGrid.AsignarLayoutLectura = True
        Me.ReplacedPrintersGrid.BloquearEdicion = True
        Me.ReplacedPrintersGrid.DataSource = Me.PrinterBindingSource
        Me.ReplacedPrintersGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn17.Header.Caption = "Código"
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Width = 59
        UltraGridColumn18.Header.Caption = "Descripción"
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn18.Width = 256
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.Width = 129
        UltraGridColumn21.Header.Caption = "Sustitución"
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridColumn21.Width = 81
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 6
        UltraGridColumn23.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand2.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand2.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand2.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand2.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand2.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.GroupByRowDescriptionMask = "[value]"
        UltraGridBand2.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        UltraGridBand2.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Collapsed
        Me.ReplacedPrintersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ReplacedPrintersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ReplacedPrintersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ReplacedPrintersGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ReplacedPrintersGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ReplacedPrintersGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ReplacedPrintersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ReplacedPrintersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReplacedPrintersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReplacedPrintersGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.BackColor2 = System.Drawing.Color.SlateGray
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        Appearance6.FontData.SizeInPoints = 9.0!
        Appearance6.ForeColor = System.Drawing.Color.Black
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ReplacedPrintersGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Me.ReplacedPrintersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ReplacedPrintersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.ReplacedPrintersGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.Lavender
        Me.ReplacedPrintersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Me.ReplacedPrintersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReplacedPrintersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReplacedPrintersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ReplacedPrintersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance10.BackColor = System.Drawing.Color.SlateGray
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Appearance10.ForeColor = System.Drawing.Color.White
        Me.ReplacedPrintersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance10
        Me.ReplacedPrintersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ReplacedPrintersGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ReplacedPrintersGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ReplacedPrintersGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ReplacedPrintersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplacedPrintersGrid.Location = New System.Drawing.Point(478, 40)
        Me.ReplacedPrintersGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.ReplacedPrintersGrid.Name = "SustituidasTellaNoGrid"
        Me.ReplacedPrintersGrid.Size = New System.Drawing.Size(398, 167)
        Me.ReplacedPrintersGrid.TabIndex = 8
        '
        'ReplaceButton
        '
        Me.ReplaceButton.BackColor = System.Drawing.Color.Transparent
        Me.ReplaceButton.ConFoco = False
        Me.ReplaceButton.ConHover = True
        Me.ReplaceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceButton.Letra = ""
        Me.ReplaceButton.Location = New System.Drawing.Point(419, 40)
        Me.ReplaceButton.Name = "BotonGrisSustituir"
        Me.ReplaceButton.Size = New System.Drawing.Size(50, 76)
        Me.ReplaceButton.TabIndex = 25
        Me.ReplaceButton.Text = ">>"
        Me.ReplaceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActivePrintersGrid
        '
        Me.ActivePrintersGrid.ArribaAbajo = False
        Me.ActivePrintersGrid.AsignarLayoutEdicion = True
        Me.ActivePrintersGrid.AsignarLayoutLectura = True
        Me.ActivePrintersGrid.BloquearEdicion = True
        Me.ActivePrintersGrid.DataSource = Me.ActivePrintersBindingSource
        Me.ActivePrintersGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn24.Header.Caption = "Código"
        UltraGridColumn24.Header.VisiblePosition = 0
        UltraGridColumn24.Width = 55
        UltraGridColumn25.Header.Caption = "Descripción"
        UltraGridColumn25.Header.VisiblePosition = 1
        UltraGridColumn25.Width = 235
        UltraGridColumn26.Header.VisiblePosition = 2
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn27.Header.VisiblePosition = 3
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Width = 129
        UltraGridColumn28.Header.Caption = "Sustitución"
        UltraGridColumn28.Header.VisiblePosition = 4
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 5
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 6
        UltraGridColumn30.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30})
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand3.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
        UltraGridBand3.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
        UltraGridBand3.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand3.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowLayoutLabelSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        UltraGridBand3.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        UltraGridBand3.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.GroupByRowDescriptionMask = "[value]"
        UltraGridBand3.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.Disabled
        UltraGridBand3.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Collapsed
        Me.ActivePrintersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ActivePrintersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ActivePrintersGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ActivePrintersGrid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.ActivePrintersGrid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ActivePrintersGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ActivePrintersGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ActivePrintersGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ActivePrintersGrid.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.ActivePrintersGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ActivePrintersGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.DimGray
        Me.ActivePrintersGrid.DisplayLayout.Override.FilteredOutRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.Lavender
        Appearance12.BackColor2 = System.Drawing.Color.SlateGray
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Appearance12.ForeColor = System.Drawing.Color.Black
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ActivePrintersGrid.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.ActivePrintersGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Me.ActivePrintersGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.Lavender
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.ActivePrintersGrid.DisplayLayout.Override.RowAppearance = Appearance14
        Me.ActivePrintersGrid.DisplayLayout.Override.RowFilterAction = Infragistics.Win.UltraWinGrid.RowFilterAction.HideFilteredOutRows
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Me.ActivePrintersGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Me.ActivePrintersGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ActivePrintersGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ActivePrintersGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ActivePrintersGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ActivePrintersGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance16.BackColor = System.Drawing.Color.SlateGray
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Appearance16.ForeColor = System.Drawing.Color.White
        Me.ActivePrintersGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance16
        Me.ActivePrintersGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ActivePrintersGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ActivePrintersGrid.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ActivePrintersGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ActivePrintersGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivePrintersGrid.Location = New System.Drawing.Point(14, 40)
        Me.ActivePrintersGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.ActivePrintersGrid.Name = "ImpresorasTPVCMtoGrid"
        Me.ActivePrintersGrid.Size = New System.Drawing.Size(398, 377)
        Me.ActivePrintersGrid.TabIndex = 8
        '
        'ActivePrintersBindingSource
        '
        Me.ActivePrintersBindingSource.DataMember = "ImpresorasConsolaTPV"
        Me.ActivePrintersBindingSource.DataSource = Me.PrinterDataSet
        Me.ActivePrintersBindingSource.Filter = "estado=1"
        '
        'ScrollEndButton
        '
        Me.ScrollEndButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollEndButton.ConHover = True
        Me.ScrollEndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollEndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ScrollEndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollEndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Derecha
        Me.ScrollEndButton.Image = Nothing
        Me.ScrollEndButton.Location = New System.Drawing.Point(881, 341)
        Me.ScrollEndButton.Name = "TellaNoBotonScrollFin"
        Me.ScrollEndButton.Size = New System.Drawing.Size(50, 76)
        Me.ScrollEndButton.TabIndex = 16
        Me.ScrollEndButton.Text = Nothing
        Me.ScrollEndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollDownButton
        '
        Me.ScrollDownButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollDownButton.ConHover = True
        Me.ScrollDownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollDownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ScrollDownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollDownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.ScrollDownButton.Image = Nothing
        Me.ScrollDownButton.Location = New System.Drawing.Point(881, 250)
        Me.ScrollDownButton.Name = "TellaNoBotonScrollBajar"
        Me.ScrollDownButton.Size = New System.Drawing.Size(50, 76)
        Me.ScrollDownButton.TabIndex = 17
        Me.ScrollDownButton.Text = Nothing
        Me.ScrollDownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollUpButton
        '
        Me.ScrollUpButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollUpButton.ConHover = True
        Me.ScrollUpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollUpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ScrollUpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollUpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.ScrollUpButton.Image = Nothing
        Me.ScrollUpButton.Location = New System.Drawing.Point(881, 131)
        Me.ScrollUpButton.Name = "TellaNoBotonScrollSubir"
        Me.ScrollUpButton.Size = New System.Drawing.Size(50, 76)
        Me.ScrollUpButton.TabIndex = 18
        Me.ScrollUpButton.Text = Nothing
        Me.ScrollUpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollStartButton
        '
        Me.ScrollStartButton.BackColor = System.Drawing.Color.Transparent
        Me.ScrollStartButton.ConHover = True
        Me.ScrollStartButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ScrollStartButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Claro
        Me.ScrollStartButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrollStartButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Izquierda
        Me.ScrollStartButton.Image = Nothing
        Me.ScrollStartButton.Location = New System.Drawing.Point(881, 40)
        Me.ScrollStartButton.Name = "TellaNoBotonScrollInicio"
        Me.ScrollStartButton.Size = New System.Drawing.Size(50, 76)
        Me.ScrollStartButton.TabIndex = 15
        Me.ScrollStartButton.Text = Nothing
        Me.ScrollStartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(513, 9)
        Me.ExitButton.Name = "BotonNaranjaSalir"
        Me.ExitButton.Size = New System.Drawing.Size(201, 44)
        Me.ExitButton.TabIndex = 0
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InitializeConfigButton
        '
        Me.InitializeConfigButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeConfigButton.ConHover = True
        Me.InitializeConfigButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeConfigButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeConfigButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.InitializeConfigButton.Image = Nothing
        Me.InitializeConfigButton.Location = New System.Drawing.Point(246, 9)
        Me.InitializeConfigButton.Name = "BotonNaranjaInicializarConfiguracion"
        Me.InitializeConfigButton.Size = New System.Drawing.Size(208, 44)
        Me.InitializeConfigButton.TabIndex = 1
        Me.InitializeConfigButton.Text = "Inicializar Configuración"
        Me.InitializeConfigButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrinterConsoleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 630)
        Me.Name = "FormConsolaDeImpresorasTPV"
        Me.Text = "Consola de Impresoras"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.PrinterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrinterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        Me.GridPanel.PerformLayout()
        CType(Me.ClearOnExitOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsPanel.ResumeLayout(False)
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        CType(Me.DeactivatedPrintersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReplacedPrintersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivePrintersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivePrintersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrinterBindingSource As BindingSource
    Friend WithEvents PrinterDataSet As CapaDatos.DsImpresoras
    Friend WithEvents GridPanel As Panel
    Friend WithEvents ScrollEndButton As CapaRecursos.BotonNaranja
    Friend WithEvents ScrollDownButton As CapaRecursos.BotonNaranja
    Friend WithEvents ScrollUpButton As CapaRecursos.BotonNaranja
    Friend WithEvents ScrollStartButton As CapaRecursos.BotonNaranja
    Friend WithEvents ExitButton As CapaRecursos.BotonNaranja
    Friend WithEvents ReplaceButton As CapaRecursos.BotonGris
    Friend WithEvents DeactivateButton As CapaRecursos.BotonNaranja
    Friend WithEvents InitializeButton As CapaRecursos.BotonNaranja
    Friend WithEvents TestButton As CapaRecursos.BotonNaranja
    Friend WithEvents ActivateReplacedButton As CapaRecursos.BotonNaranja
    Friend WithEvents ActivateDeactivatedButton As CapaRecursos.BotonGris
    Friend WithEvents Label2 As Label
    Friend WithEvents ReplacedPrintersLabel As Label
    Friend WithEvents ActivePrintersLabel As Label
    Friend WithEvents ActivePrintersBindingSource As BindingSource
    Friend WithEvents ShowAllPrintersCheckBox As CheckBox
    Friend WithEvents OptionsPanel As Panel
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents PrinterInfoStatusLabel As ToolStripStatusLabel
    Friend WithEvents ClearOnExitOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label3 As Label
    Friend WithEvents InitializeConfigButton As CapaRecursos.BotonNaranja
    Friend WithEvents ActivePrintersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DeactivatedPrintersGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ReplacedPrintersGrid As CapaUtil.TellaNoGrid
End Class
