<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TreatmentEditorForm
    Inherits CapaUtil.FormBaseVisual

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_Tratamientos_Lineas", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP3")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP4")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PVP5")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Comandas_Tratamientos", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Salon_Barra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Referencia")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Comanda")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Linea")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Para_Desglose")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comprobante_Emitido")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Aparcada")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.PiePanel = New System.Windows.Forms.Panel()
        Me.InitializeButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.CancelButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.AcceptButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClientPanel = New System.Windows.Forms.Panel()
        Me.HistoryButton = New CapaUtil.TellaNoBotonClick()
        Me.RecordButton = New CapaUtil.TellaNoBotonClick()
        Me.PhotoBox = New CapaUtil.TellaNoPictureBinding()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.DefinitionPanel = New System.Windows.Forms.Panel()
        Me.DefinitionGrid = New CapaUtil.TellaNoGrid()
        Me.TreatmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatmentsDataSet = New CapaDatos.DsTratamientos()
        Me.DefinitionTitleLabel = New System.Windows.Forms.Label()
        Me.DownDefinitionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndDefinitionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpDefinitionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StartDefinitionButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BreakdownPanel = New System.Windows.Forms.Panel()
        Me.TotalPanel = New System.Windows.Forms.Panel()
        Me.TotalCaptionLabel = New System.Windows.Forms.Label()
        Me.TotalValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.UnitsValueLabel = New System.Windows.Forms.Label()
        Me.UnitsCaptionLabel = New System.Windows.Forms.Label()
        Me.ImporteCaptionLabel = New System.Windows.Forms.Label()
        Me.ImporteValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CancelLineButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DownBreakdownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.EndBreakdownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpBreakdownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.StartBreakdownButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.BreakdownGrid = New CapaUtil.TellaNoGrid()
        Me.CommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsDataSet = New CapaDatos.DsComandas()
        Me.PanelPpal.SuspendLayout()
        Me.BottomPanel.SuspendLayout()
        Me.PiePanel.SuspendLayout()
        Me.ClientPanel.SuspendLayout()
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DefinitionPanel.SuspendLayout()
        CType(Me.DefinitionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatmentsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BreakdownPanel.SuspendLayout()
        Me.TotalPanel.SuspendLayout()
        CType(Me.BreakdownGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BreakdownPanel)
        Me.PanelPpal.Controls.Add(Me.DefinitionPanel)
        Me.PanelPpal.Controls.Add(Me.BottomPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(920, 610)
        '
        'Panel3
        '
        Me.BottomPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BottomPanel.BackColor = System.Drawing.Color.White
        Me.BottomPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomPanel.Controls.Add(Me.PiePanel)
        Me.BottomPanel.Controls.Add(Me.ClientPanel)
        Me.BottomPanel.Location = New System.Drawing.Point(5, 497)
        Me.BottomPanel.Name = "Panel3"
        Me.BottomPanel.Size = New System.Drawing.Size(909, 105)
        Me.BottomPanel.TabIndex = 470
        '
        'PanelPie
        '
        Me.PiePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PiePanel.Controls.Add(Me.InitializeButton)
        Me.PiePanel.Controls.Add(Me.CancelButton)
        Me.PiePanel.Controls.Add(Me.AcceptButton)
        Me.PiePanel.Location = New System.Drawing.Point(436, 6)
        Me.PiePanel.Name = "PanelPie"
        Me.PiePanel.Size = New System.Drawing.Size(470, 91)
        Me.PiePanel.TabIndex = 187
        '
        'BtnInicializar
        '
        Me.InitializeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InitializeButton.Appearance = Appearance1
        Me.InitializeButton.BackColor = System.Drawing.Color.Transparent
        Me.InitializeButton.ConHover = True
        Me.InitializeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.InitializeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.InitializeButton.Image = Nothing
        Me.InitializeButton.Location = New System.Drawing.Point(24, 22)
        Me.InitializeButton.Name = "BtnInicializar"
        Me.InitializeButton.PressedAppearance = Appearance1
        Me.InitializeButton.Size = New System.Drawing.Size(120, 47)
        Me.InitializeButton.TabIndex = 58
        Me.InitializeButton.Text = "Inicializar"
        Me.InitializeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.InitializeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnCancelar
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.Appearance = Appearance2
        Me.CancelButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelButton.ConHover = True
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.botonCancelar
        Me.CancelButton.Image = Nothing
        Me.CancelButton.Location = New System.Drawing.Point(175, 22)
        Me.CancelButton.Name = "BtnCancelar"
        Me.CancelButton.PressedAppearance = Appearance2
        Me.CancelButton.Size = New System.Drawing.Size(120, 47)
        Me.CancelButton.TabIndex = 60
        Me.CancelButton.Text = "Cancelar"
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'BtnAceptar
        '
        Me.AcceptButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AcceptButton.Appearance = Appearance3
        Me.AcceptButton.BackColor = System.Drawing.Color.Transparent
        Me.AcceptButton.ConHover = True
        Me.AcceptButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AcceptButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcceptButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.AcceptButton.Image = Nothing
        Me.AcceptButton.Location = New System.Drawing.Point(327, 22)
        Me.AcceptButton.Name = "BtnAceptar"
        Me.AcceptButton.PressedAppearance = Appearance3
        Me.AcceptButton.Size = New System.Drawing.Size(120, 47)
        Me.AcceptButton.TabIndex = 59
        Me.AcceptButton.Text = "Aceptar"
        Me.AcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AcceptButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'PanelCliente
        '
        Me.ClientPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ClientPanel.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientPanel.Controls.Add(Me.HistoryButton)
        Me.ClientPanel.Controls.Add(Me.RecordButton)
        Me.ClientPanel.Controls.Add(Me.PhotoBox)
        Me.ClientPanel.Controls.Add(Me.NameLabel)
        Me.ClientPanel.Location = New System.Drawing.Point(18, 5)
        Me.ClientPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ClientPanel.Name = "PanelCliente"
        Me.ClientPanel.Size = New System.Drawing.Size(416, 93)
        Me.ClientPanel.TabIndex = 186
        '
        'BtnHistorial
        '
        Me.HistoryButton.BackColor = System.Drawing.Color.Transparent
        Me.HistoryButton.CausesValidation = False
        Me.HistoryButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistoryButton.Location = New System.Drawing.Point(187, 7)
        Me.HistoryButton.Name = "BtnHistorial"
        Me.HistoryButton.Size = New System.Drawing.Size(86, 29)
        Me.HistoryButton.TabIndex = 187
        Me.HistoryButton.TabStop = False
        Me.HistoryButton.Text = "Historial"
        Me.HistoryButton.UseVisualStyleBackColor = True
        '
        'BtnFicha
        '
        Me.RecordButton.BackColor = System.Drawing.Color.Transparent
        Me.RecordButton.CausesValidation = False
        Me.RecordButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordButton.Location = New System.Drawing.Point(95, 7)
        Me.RecordButton.Name = "BtnFicha"
        Me.RecordButton.Size = New System.Drawing.Size(86, 29)
        Me.RecordButton.TabIndex = 65
        Me.RecordButton.TabStop = False
        Me.RecordButton.Text = "Ficha"
        Me.RecordButton.UseVisualStyleBackColor = True
        '
        'Foto
        '
        Me.PhotoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhotoBox.Location = New System.Drawing.Point(10, 7)
        Me.PhotoBox.Name = "Foto"
        Me.PhotoBox.Size = New System.Drawing.Size(75, 75)
        Me.PhotoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PhotoBox.TabIndex = 186
        Me.PhotoBox.TabStop = False
        '
        'LblNombre
        '
        Me.NameLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(91, 40)
        Me.NameLabel.Name = "LblNombre"
        Me.NameLabel.Size = New System.Drawing.Size(309, 43)
        Me.NameLabel.TabIndex = 184
        Me.NameLabel.Text = "FULANITO DE TAL"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PanelDefinicion
        '
        Me.DefinitionPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DefinitionPanel.BackColor = System.Drawing.Color.White
        Me.DefinitionPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefinitionPanel.Controls.Add(Me.DefinitionGrid)
        Me.DefinitionPanel.Controls.Add(Me.DefinitionTitleLabel)
        Me.DefinitionPanel.Controls.Add(Me.DownDefinitionButton)
        Me.DefinitionPanel.Controls.Add(Me.EndDefinitionButton)
        Me.DefinitionPanel.Controls.Add(Me.UpDefinitionButton)
        Me.DefinitionPanel.Controls.Add(Me.StartDefinitionButton)
        Me.DefinitionPanel.Location = New System.Drawing.Point(5, 5)
        Me.DefinitionPanel.Name = "PanelDefinicion"
        Me.DefinitionPanel.Size = New System.Drawing.Size(453, 486)
        Me.DefinitionPanel.TabIndex = 471
        '
        'GridDefinicion
        '
        Me.DefinitionGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DefinitionGrid.ArribaAbajo = False
        Me.DefinitionGrid.AsignarLayoutEdicion = False
        Me.DefinitionGrid.AsignarLayoutLectura = False
        Me.DefinitionGrid.BloquearEdicion = False
        Me.DefinitionGrid.DataSource = Me.TreatmentsBindingSource
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DefinitionGrid.DisplayLayout.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridBand1.Indentation = 0
        Me.DefinitionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.DefinitionGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DefinitionGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.DefinitionGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.DefinitionGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.DefinitionGrid.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DefinitionGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.DefinitionGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DefinitionGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DefinitionGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.DefinitionGrid.DisplayLayout.InterBandSpacing = 0
        Me.DefinitionGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DefinitionGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DefinitionGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.LemonChiffon
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DefinitionGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.DefinitionGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.DefinitionGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.DefinitionGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.DefinitionGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.DefinitionGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.DefinitionGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.DefinitionGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DefinitionGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.DefinitionGrid.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DefinitionGrid.DisplayLayout.Override.CellAppearance = Appearance11
        Me.DefinitionGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.DefinitionGrid.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.DefinitionGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.Lavender
        Appearance13.BackColor2 = System.Drawing.Color.SlateGray
        Appearance13.FontData.SizeInPoints = 12.0!
        Appearance13.ForeColor = System.Drawing.Color.Black
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.DefinitionGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.DefinitionGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.DefinitionGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.Color.Azure
        Me.DefinitionGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Lavender
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.FontData.SizeInPoints = 14.0!
        Me.DefinitionGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.DefinitionGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.DefinitionGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.DefinitionGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DefinitionGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.DefinitionGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DefinitionGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.DefinitionGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.DefinitionGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.DefinitionGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DefinitionGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DefinitionGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefinitionGrid.Location = New System.Drawing.Point(18, 42)
        Me.DefinitionGrid.Name = "GridDefinicion"
        Me.DefinitionGrid.Size = New System.Drawing.Size(365, 426)
        Me.DefinitionGrid.TabIndex = 92
        '
        'BindingSource1
        '
        Me.TreatmentsBindingSource.DataMember = "Pel_Tratamientos_Lineas"
        Me.TreatmentsBindingSource.DataSource = Me.TreatmentsDataSet
        '
        'PDsTratamientos1
        '
        Me.TreatmentsDataSet.DataSetName = "DsTratamientos"
        Me.TreatmentsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.DefinitionTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefinitionTitleLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefinitionTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DefinitionTitleLabel.Location = New System.Drawing.Point(18, 14)
        Me.DefinitionTitleLabel.Name = "Label1"
        Me.DefinitionTitleLabel.Size = New System.Drawing.Size(365, 25)
        Me.DefinitionTitleLabel.TabIndex = 92
        Me.DefinitionTitleLabel.Text = "ELEMENTOS DEL TRATAMIENTO"
        Me.DefinitionTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDownDef
        '
        Me.DownDefinitionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DownDefinitionButton.Appearance = Appearance17
        Me.DownDefinitionButton.BackColor = System.Drawing.Color.Transparent
        Me.DownDefinitionButton.ConHover = True
        Me.DownDefinitionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownDefinitionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.DownDefinitionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownDefinitionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.DownDefinitionButton.Image = Nothing
        Me.DownDefinitionButton.Location = New System.Drawing.Point(389, 372)
        Me.DownDefinitionButton.Name = "BtnDownDef"
        Me.DownDefinitionButton.PressedAppearance = Appearance17
        Me.DownDefinitionButton.Size = New System.Drawing.Size(45, 45)
        Me.DownDefinitionButton.TabIndex = 87
        Me.DownDefinitionButton.Text = Nothing
        Me.DownDefinitionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownDefinitionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'BtnFinDef
        '
        Me.EndDefinitionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EndDefinitionButton.Appearance = Appearance18
        Me.EndDefinitionButton.BackColor = System.Drawing.Color.Transparent
        Me.EndDefinitionButton.ConHover = True
        Me.EndDefinitionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndDefinitionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.EndDefinitionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndDefinitionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndDefinitionButton.Image = Nothing
        Me.EndDefinitionButton.Location = New System.Drawing.Point(389, 423)
        Me.EndDefinitionButton.Name = "BtnFinDef"
        Me.EndDefinitionButton.PressedAppearance = Appearance18
        Me.EndDefinitionButton.Size = New System.Drawing.Size(45, 45)
        Me.EndDefinitionButton.TabIndex = 86
        Me.EndDefinitionButton.Text = Nothing
        Me.EndDefinitionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndDefinitionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnUpDef
        '
        Me.UpDefinitionButton.Appearance = Appearance19
        Me.UpDefinitionButton.BackColor = System.Drawing.Color.Transparent
        Me.UpDefinitionButton.ConHover = True
        Me.UpDefinitionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpDefinitionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.UpDefinitionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDefinitionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.UpDefinitionButton.Image = Nothing
        Me.UpDefinitionButton.Location = New System.Drawing.Point(389, 93)
        Me.UpDefinitionButton.Name = "BtnUpDef"
        Me.UpDefinitionButton.PressedAppearance = Appearance19
        Me.UpDefinitionButton.Size = New System.Drawing.Size(45, 45)
        Me.UpDefinitionButton.TabIndex = 85
        Me.UpDefinitionButton.Text = Nothing
        Me.UpDefinitionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpDefinitionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'BtnInicioDef
        '
        Me.StartDefinitionButton.Appearance = Appearance20
        Me.StartDefinitionButton.BackColor = System.Drawing.Color.Transparent
        Me.StartDefinitionButton.ConHover = True
        Me.StartDefinitionButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StartDefinitionButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.StartDefinitionButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDefinitionButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.StartDefinitionButton.Image = Nothing
        Me.StartDefinitionButton.Location = New System.Drawing.Point(389, 42)
        Me.StartDefinitionButton.Name = "BtnInicioDef"
        Me.StartDefinitionButton.PressedAppearance = Appearance20
        Me.StartDefinitionButton.Size = New System.Drawing.Size(45, 45)
        Me.StartDefinitionButton.TabIndex = 84
        Me.StartDefinitionButton.Text = Nothing
        Me.StartDefinitionButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartDefinitionButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'PanelDesglose
        '
        Me.BreakdownPanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BreakdownPanel.BackColor = System.Drawing.Color.White
        Me.BreakdownPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BreakdownPanel.Controls.Add(Me.TotalPanel)
        Me.BreakdownPanel.Controls.Add(Me.Label2)
        Me.BreakdownPanel.Controls.Add(Me.CancelLineButton)
        Me.BreakdownPanel.Controls.Add(Me.DownBreakdownButton)
        Me.BreakdownPanel.Controls.Add(Me.EndBreakdownButton)
        Me.BreakdownPanel.Controls.Add(Me.UpBreakdownButton)
        Me.BreakdownPanel.Controls.Add(Me.StartBreakdownButton)
        Me.BreakdownPanel.Controls.Add(Me.BreakdownGrid)
        Me.BreakdownPanel.Location = New System.Drawing.Point(464, 5)
        Me.BreakdownPanel.Name = "PanelDesglose"
        Me.BreakdownPanel.Size = New System.Drawing.Size(450, 486)
        Me.BreakdownPanel.TabIndex = 472
        '
        'PanelTotal
        '
        Me.TotalPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPanel.Controls.Add(Me.TotalCaptionLabel)
        Me.TotalPanel.Controls.Add(Me.TotalValueLabel)
        Me.TotalPanel.Controls.Add(Me.UnitsValueLabel)
        Me.TotalPanel.Controls.Add(Me.UnitsCaptionLabel)
        Me.TotalPanel.Controls.Add(Me.ImporteCaptionLabel)
        Me.TotalPanel.Controls.Add(Me.ImporteValueLabel)
        Me.TotalPanel.Location = New System.Drawing.Point(18, 378)
        Me.TotalPanel.Name = "PanelTotal"
        Me.TotalPanel.Size = New System.Drawing.Size(364, 90)
        Me.TotalPanel.TabIndex = 94
        '
        'LabelTotal
        '
        Me.TotalCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalCaptionLabel.BackColor = System.Drawing.Color.White
        Me.TotalCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCaptionLabel.Location = New System.Drawing.Point(145, 60)
        Me.TotalCaptionLabel.Name = "LabelTotal"
        Me.TotalCaptionLabel.Size = New System.Drawing.Size(94, 21)
        Me.TotalCaptionLabel.TabIndex = 60
        Me.TotalCaptionLabel.Text = "TOTAL"
        Me.TotalCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTotal
        '
        Me.TotalValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalValueLabel.Location = New System.Drawing.Point(245, 60)
        Me.TotalValueLabel.Name = "LblTotal"
        Me.TotalValueLabel.Size = New System.Drawing.Size(105, 21)
        Me.TotalValueLabel.TabIndex = 59
        Me.TotalValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalValueLabel.Value = Nothing
        Me.TotalValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalValueLabel.VerMoneda = True
        '
        'LblUnidades
        '
        Me.UnitsValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitsValueLabel.BackColor = System.Drawing.Color.White
        Me.UnitsValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsValueLabel.Location = New System.Drawing.Point(256, 34)
        Me.UnitsValueLabel.Name = "LblUnidades"
        Me.UnitsValueLabel.Size = New System.Drawing.Size(94, 21)
        Me.UnitsValueLabel.TabIndex = 58
        Me.UnitsValueLabel.Text = "x 2"
        Me.UnitsValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelUnidades
        '
        Me.UnitsCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitsCaptionLabel.BackColor = System.Drawing.Color.White
        Me.UnitsCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsCaptionLabel.Location = New System.Drawing.Point(145, 34)
        Me.UnitsCaptionLabel.Name = "LabelUnidades"
        Me.UnitsCaptionLabel.Size = New System.Drawing.Size(94, 21)
        Me.UnitsCaptionLabel.TabIndex = 57
        Me.UnitsCaptionLabel.Text = "Unidades"
        Me.UnitsCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelImporte
        '
        Me.ImporteCaptionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImporteCaptionLabel.BackColor = System.Drawing.Color.White
        Me.ImporteCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteCaptionLabel.Location = New System.Drawing.Point(145, 9)
        Me.ImporteCaptionLabel.Name = "LabelImporte"
        Me.ImporteCaptionLabel.Size = New System.Drawing.Size(94, 21)
        Me.ImporteCaptionLabel.TabIndex = 56
        Me.ImporteCaptionLabel.Text = "Importe"
        Me.ImporteCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblImporte
        '
        Me.ImporteValueLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImporteValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImporteValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImporteValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImporteValueLabel.Location = New System.Drawing.Point(245, 9)
        Me.ImporteValueLabel.Name = "LblImporte"
        Me.ImporteValueLabel.Size = New System.Drawing.Size(105, 21)
        Me.ImporteValueLabel.TabIndex = 55
        Me.ImporteValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ImporteValueLabel.Value = Nothing
        Me.ImporteValueLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.ImporteValueLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.ImporteValueLabel.VerMoneda = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(18, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(364, 25)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "ELEMENTOS SELECCIONADOS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAnularLinea
        '
        Me.CancelLineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelLineButton.Appearance = Appearance21
        Me.CancelLineButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelLineButton.ConHover = True
        Me.CancelLineButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelLineButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.CancelLineButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelLineButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.CancelLineButton.Image = Nothing
        Me.CancelLineButton.Location = New System.Drawing.Point(388, 185)
        Me.CancelLineButton.Name = "BtnAnularLinea"
        Me.CancelLineButton.PressedAppearance = Appearance21
        Me.CancelLineButton.Size = New System.Drawing.Size(55, 45)
        Me.CancelLineButton.TabIndex = 92
        Me.CancelLineButton.Text = "Anular Línea"
        Me.CancelLineButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelLineButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'BtnDownDesg
        '
        Me.DownBreakdownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownBreakdownButton.Appearance = Appearance22
        Me.DownBreakdownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownBreakdownButton.ConHover = True
        Me.DownBreakdownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownBreakdownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.DownBreakdownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownBreakdownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorIzquierda
        Me.DownBreakdownButton.Image = Nothing
        Me.DownBreakdownButton.Location = New System.Drawing.Point(388, 276)
        Me.DownBreakdownButton.Name = "BtnDownDesg"
        Me.DownBreakdownButton.PressedAppearance = Appearance22
        Me.DownBreakdownButton.Size = New System.Drawing.Size(55, 45)
        Me.DownBreakdownButton.TabIndex = 91
        Me.DownBreakdownButton.Text = Nothing
        Me.DownBreakdownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownBreakdownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaIzquierda
        '
        'BtnFinDesg
        '
        Me.EndBreakdownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndBreakdownButton.Appearance = Appearance23
        Me.EndBreakdownButton.BackColor = System.Drawing.Color.Transparent
        Me.EndBreakdownButton.ConHover = True
        Me.EndBreakdownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndBreakdownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.EndBreakdownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndBreakdownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndBreakdownButton.Image = Nothing
        Me.EndBreakdownButton.Location = New System.Drawing.Point(388, 327)
        Me.EndBreakdownButton.Name = "BtnFinDesg"
        Me.EndBreakdownButton.PressedAppearance = Appearance23
        Me.EndBreakdownButton.Size = New System.Drawing.Size(55, 45)
        Me.EndBreakdownButton.TabIndex = 90
        Me.EndBreakdownButton.Text = Nothing
        Me.EndBreakdownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndBreakdownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'BtnUpDesg
        '
        Me.UpBreakdownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpBreakdownButton.Appearance = Appearance24
        Me.UpBreakdownButton.BackColor = System.Drawing.Color.Transparent
        Me.UpBreakdownButton.ConHover = True
        Me.UpBreakdownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpBreakdownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.UpBreakdownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpBreakdownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorDerecha
        Me.UpBreakdownButton.Image = Nothing
        Me.UpBreakdownButton.Location = New System.Drawing.Point(388, 93)
        Me.UpBreakdownButton.Name = "BtnUpDesg"
        Me.UpBreakdownButton.PressedAppearance = Appearance24
        Me.UpBreakdownButton.Size = New System.Drawing.Size(55, 45)
        Me.UpBreakdownButton.TabIndex = 89
        Me.UpBreakdownButton.Text = Nothing
        Me.UpBreakdownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpBreakdownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaDerecha
        '
        'BtnInicioDesg
        '
        Me.StartBreakdownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartBreakdownButton.Appearance = Appearance25
        Me.StartBreakdownButton.BackColor = System.Drawing.Color.Transparent
        Me.StartBreakdownButton.ConHover = True
        Me.StartBreakdownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.StartBreakdownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Gris
        Me.StartBreakdownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartBreakdownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.StartBreakdownButton.Image = Nothing
        Me.StartBreakdownButton.Location = New System.Drawing.Point(388, 42)
        Me.StartBreakdownButton.Name = "BtnInicioDesg"
        Me.StartBreakdownButton.PressedAppearance = Appearance25
        Me.StartBreakdownButton.Size = New System.Drawing.Size(55, 45)
        Me.StartBreakdownButton.TabIndex = 88
        Me.StartBreakdownButton.Text = Nothing
        Me.StartBreakdownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartBreakdownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'GridDesglose
        '
        Me.BreakdownGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BreakdownGrid.ArribaAbajo = False
        Me.BreakdownGrid.AsignarLayoutEdicion = False
        Me.BreakdownGrid.AsignarLayoutLectura = False
        Me.BreakdownGrid.BloquearEdicion = False
        Me.BreakdownGrid.DataSource = Me.CommandsBindingSource
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BreakdownGrid.DisplayLayout.Appearance = Appearance26
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridColumn19.Header.VisiblePosition = 9
        UltraGridColumn20.Header.VisiblePosition = 11
        UltraGridColumn21.Header.VisiblePosition = 10
        UltraGridColumn22.Header.VisiblePosition = 12
        UltraGridColumn23.Header.VisiblePosition = 13
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridBand2.Indentation = 0
        Me.BreakdownGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.BreakdownGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.BreakdownGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.BreakdownGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.BreakdownGrid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.BreakdownGrid.DisplayLayout.GroupByBox.Appearance = Appearance27
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.BreakdownGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.BreakdownGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.BreakdownGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.BreakdownGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.BreakdownGrid.DisplayLayout.InterBandSpacing = 0
        Me.BreakdownGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.BreakdownGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BreakdownGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(32, Byte), Integer))
        Appearance31.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance31.BorderColor = System.Drawing.Color.Transparent
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BreakdownGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.BreakdownGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.BreakdownGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.BreakdownGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.BreakdownGrid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.BreakdownGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.BreakdownGrid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.BreakdownGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.BreakdownGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.BreakdownGrid.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.BreakdownGrid.DisplayLayout.Override.CellAppearance = Appearance33
        Me.BreakdownGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.BreakdownGrid.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.BreakdownGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.FontData.SizeInPoints = 12.0!
        Appearance35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance35.TextHAlign = Infragistics.Win.HAlign.Left
        Me.BreakdownGrid.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.BreakdownGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.BreakdownGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.BreakdownGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance37.FontData.SizeInPoints = 14.0!
        Me.BreakdownGrid.DisplayLayout.Override.RowAppearance = Appearance37
        Me.BreakdownGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.BreakdownGrid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.BreakdownGrid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BreakdownGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.BreakdownGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BreakdownGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.BreakdownGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.BreakdownGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.BreakdownGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.BreakdownGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.BreakdownGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BreakdownGrid.Location = New System.Drawing.Point(18, 42)
        Me.BreakdownGrid.Name = "GridDesglose"
        Me.BreakdownGrid.Size = New System.Drawing.Size(364, 330)
        Me.BreakdownGrid.TabIndex = 0
        '
        'BindingSource2
        '
        Me.CommandsBindingSource.DataMember = "Comandas_Tratamientos"
        Me.CommandsBindingSource.DataSource = Me.CommandsDataSet
        '
        'PDsComandas1
        '
        Me.CommandsDataSet.DataSetName = "DsComandas"
        Me.CommandsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormEditorTratamiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 610)
        Me.KeyPreview = True
        Me.Name = "FormEditorTratamiento"
        Me.ShowInTaskbar = False
        Me.Text = "TRATAMIENTO"
        Me.PanelPpal.ResumeLayout(False)
        Me.BottomPanel.ResumeLayout(False)
        Me.PiePanel.ResumeLayout(False)
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.PhotoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DefinitionPanel.ResumeLayout(False)
        CType(Me.DefinitionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatmentsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BreakdownPanel.ResumeLayout(False)
        Me.TotalPanel.ResumeLayout(False)
        CType(Me.BreakdownGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents CancelButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents AcceptButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents InitializeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DefinitionPanel As System.Windows.Forms.Panel
    Friend WithEvents BreakdownPanel As System.Windows.Forms.Panel
    Friend WithEvents BreakdownGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CommandsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandsDataSet As CapaDatos.DsComandas
    Friend WithEvents TreatmentsDataSet As CapaDatos.DsTratamientos
    Friend WithEvents DownDefinitionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndDefinitionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpDefinitionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartDefinitionButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownBreakdownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndBreakdownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpBreakdownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents StartBreakdownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClientPanel As System.Windows.Forms.Panel
    Friend WithEvents HistoryButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents RecordButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents PhotoBox As CapaUtil.TellaNoPictureBinding
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents DefinitionTitleLabel As System.Windows.Forms.Label
    Friend WithEvents CancelLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalPanel As System.Windows.Forms.Panel
    Friend WithEvents ImporteCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ImporteValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents UnitsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DefinitionGrid As CapaUtil.TellaNoGrid
    Friend WithEvents TreatmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PiePanel As System.Windows.Forms.Panel
End Class
