<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoldBondsDraftForm
#Region " Código generado por el Diseñador de Windows Forms "

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim zFiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_BonosVendidos", -1)
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bono")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pel_BonosVendidos_Pel_BonosVendidos_Lineas")
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Pel_BonosVendidos_Pel_BonosVendidos_Lineas", 0)
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usado")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.InitialClientCodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Fecha_CaducidadLabel = New System.Windows.Forms.Label
        Me.InitialClientNameLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.InitialDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.Label2 = New System.Windows.Forms.Label
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.FinalClientSearchButton = New CapaUtil.TellaNoBotonClick
        Me.InitialClientSearchButton = New CapaUtil.TellaNoBotonClick
        Me.LoadButton = New CapaUtil.TellaNoBotonClick
        Me.ShowOptionSet = New CapaUtil.TellaNoEditorOption
        Me.FinalBondCodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label3 = New System.Windows.Forms.Label
        Me.InitialBondCodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label4 = New System.Windows.Forms.Label
        Me.FinalClientCodeEditor = New CapaUtil.TellaNoEditorNumerico
        Me.Label6 = New System.Windows.Forms.Label
        Me.FinalClientNameLabel = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.BondsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BondsDataSet = New CapaDatos.DsBonosVendidos
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.MarkAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UnmarkAllButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeleteSelectedButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ShowOptionSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalBondCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialBondCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BondsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BondsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.DeleteSelectedButton)
        Me.PanelPie.Controls.Add(Me.UnmarkAllButton)
        Me.PanelPie.Controls.Add(Me.MarkAllButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 664)
        Me.PanelPie.Size = New System.Drawing.Size(998, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(998, 733)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'InitialClientCodeEditor
        '
        Me.InitialClientCodeEditor.Location = New System.Drawing.Point(163, 18)
        Me.InitialClientCodeEditor.Name = "CodClienteIni"
        Me.InitialClientCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialClientCodeEditor.TabIndex = 0
        Me.InitialClientCodeEditor.Value = Nothing
        '
        'Fecha_CaducidadLabel
        '
        Me.Fecha_CaducidadLabel.AutoSize = True
        Me.Fecha_CaducidadLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fecha_CaducidadLabel.Location = New System.Drawing.Point(26, 22)
        Me.Fecha_CaducidadLabel.Name = "Fecha_CaducidadLabel"
        Me.Fecha_CaducidadLabel.Size = New System.Drawing.Size(124, 15)
        Me.Fecha_CaducidadLabel.TabIndex = 23
        Me.Fecha_CaducidadLabel.Text = "Código Cliente Inicial"
        '
        'InitialClientNameLabel
        '
        Me.InitialClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InitialClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitialClientNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InitialClientNameLabel.Location = New System.Drawing.Point(303, 18)
        Me.InitialClientNameLabel.Name = "NomClienteIni"
        Me.InitialClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.InitialClientNameLabel.TabIndex = 54
        Me.InitialClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(746, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 15)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Fecha Inicial"
        '
        'InitialDateEditor
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColorDisabled = System.Drawing.Color.White
        Me.InitialDateEditor.Appearance = Appearance2
        Me.InitialDateEditor.DataFilter = zFiltroGridFecha1
        Me.InitialDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InitialDateEditor.Location = New System.Drawing.Point(847, 19)
        Me.InitialDateEditor.Name = "FechaInicial"
        Me.InitialDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.InitialDateEditor.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(746, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Fecha Final"
        '
        'FinalDateEditor
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance4
        Me.FinalDateEditor.DataFilter = zFiltroGridFecha2
        Me.FinalDateEditor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FinalDateEditor.Location = New System.Drawing.Point(847, 47)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 21)
        Me.FinalDateEditor.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FinalClientSearchButton)
        Me.Panel2.Controls.Add(Me.InitialClientSearchButton)
        Me.Panel2.Controls.Add(Me.LoadButton)
        Me.Panel2.Controls.Add(Me.ShowOptionSet)
        Me.Panel2.Controls.Add(Me.FinalBondCodeEditor)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.InitialBondCodeEditor)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.FinalClientCodeEditor)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.FinalClientNameLabel)
        Me.Panel2.Controls.Add(Me.InitialClientCodeEditor)
        Me.Panel2.Controls.Add(Me.Fecha_CaducidadLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.FinalDateEditor)
        Me.Panel2.Controls.Add(Me.InitialClientNameLabel)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.InitialDateEditor)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(973, 165)
        Me.Panel2.TabIndex = 66
        '
        'FinalClientSearchButton
        '
        Me.FinalClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalClientSearchButton.CausesValidation = False
        Me.FinalClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalClientSearchButton.Location = New System.Drawing.Point(254, 46)
        Me.FinalClientSearchButton.Name = "BuscarClienteFin"
        Me.FinalClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.FinalClientSearchButton.TabIndex = 82
        Me.FinalClientSearchButton.TabStop = False
        Me.FinalClientSearchButton.Text = ". . ."
        Me.FinalClientSearchButton.UseVisualStyleBackColor = False
        '
        'InitialClientSearchButton
        '
        Me.InitialClientSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialClientSearchButton.CausesValidation = False
        Me.InitialClientSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialClientSearchButton.Location = New System.Drawing.Point(254, 18)
        Me.InitialClientSearchButton.Name = "BuscarClienteIni"
        Me.InitialClientSearchButton.Size = New System.Drawing.Size(43, 22)
        Me.InitialClientSearchButton.TabIndex = 81
        Me.InitialClientSearchButton.TabStop = False
        Me.InitialClientSearchButton.Text = ". . ."
        Me.InitialClientSearchButton.UseVisualStyleBackColor = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(800, 122)
        Me.LoadButton.Name = "Cargar"
        Me.LoadButton.Size = New System.Drawing.Size(149, 30)
        Me.LoadButton.TabIndex = 80
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "Leer Bonos"
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'ShowOptionSet
        '
        Appearance1.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.ShowOptionSet.Appearance = Appearance1
        Me.ShowOptionSet.BackColor = System.Drawing.Color.Transparent
        Me.ShowOptionSet.BloquearEdicion = False
        Me.ShowOptionSet.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ShowOptionSet.ItemAppearance = Appearance3
        Me.ShowOptionSet.ItemOrigin = New System.Drawing.Point(2, 0)
        ValueListItem1.DataValue = 1
        ValueListItem1.DisplayText = "Mostrar Todos los Bonos"
        ValueListItem2.DataValue = 2
        ValueListItem2.DisplayText = "Mostrar Sólo Bonos Pendientes"
        ValueListItem3.DataValue = 3
        ValueListItem3.DisplayText = "Mostrar Sólo Bonos Gastados"
        Me.ShowOptionSet.Items.Add(ValueListItem1)
        Me.ShowOptionSet.Items.Add(ValueListItem2)
        Me.ShowOptionSet.Items.Add(ValueListItem3)
        Me.ShowOptionSet.ItemSpacingHorizontal = 2
        Me.ShowOptionSet.ItemSpacingVertical = 5
        Me.ShowOptionSet.Location = New System.Drawing.Point(387, 89)
        Me.ShowOptionSet.Name = "OpcionMostrar"
        Me.ShowOptionSet.Size = New System.Drawing.Size(237, 63)
        Me.ShowOptionSet.TabIndex = 79
        '
        'FinalBondCodeEditor
        '
        Me.FinalBondCodeEditor.Location = New System.Drawing.Point(163, 117)
        Me.FinalBondCodeEditor.Name = "CodBonoFin"
        Me.FinalBondCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalBondCodeEditor.TabIndex = 77
        Me.FinalBondCodeEditor.Value = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 15)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Código Bono Final"
        '
        'InitialBondCodeEditor
        '
        Me.InitialBondCodeEditor.Location = New System.Drawing.Point(163, 89)
        Me.InitialBondCodeEditor.Name = "CodBonoIni"
        Me.InitialBondCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.InitialBondCodeEditor.TabIndex = 75
        Me.InitialBondCodeEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 15)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Código Bono Inicial"
        '
        'FinalClientCodeEditor
        '
        Me.FinalClientCodeEditor.Location = New System.Drawing.Point(163, 46)
        Me.FinalClientCodeEditor.Name = "CodClienteFin"
        Me.FinalClientCodeEditor.Size = New System.Drawing.Size(85, 22)
        Me.FinalClientCodeEditor.TabIndex = 71
        Me.FinalClientCodeEditor.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 15)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Código Cliente Final"
        '
        'FinalClientNameLabel
        '
        Me.FinalClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FinalClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FinalClientNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FinalClientNameLabel.Location = New System.Drawing.Point(303, 46)
        Me.FinalClientNameLabel.Name = "NomClienteFin"
        Me.FinalClientNameLabel.Size = New System.Drawing.Size(342, 22)
        Me.FinalClientNameLabel.TabIndex = 74
        Me.FinalClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPanel.Controls.Add(Me.Grid)
        Me.MainPanel.Controls.Add(Me.Panel2)
        Me.MainPanel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MainPanel.Location = New System.Drawing.Point(5, 6)
        Me.MainPanel.Name = "Panel3"
        Me.MainPanel.Size = New System.Drawing.Size(986, 652)
        Me.MainPanel.TabIndex = 23
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.BondsBindingSource
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance5
        UltraGridColumn107.Header.VisiblePosition = 0
        UltraGridColumn108.Header.VisiblePosition = 1
        UltraGridColumn109.Header.VisiblePosition = 2
        UltraGridColumn110.Header.VisiblePosition = 3
        UltraGridColumn111.Header.VisiblePosition = 4
        UltraGridColumn112.Header.VisiblePosition = 5
        UltraGridColumn113.Header.VisiblePosition = 6
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113})
        UltraGridColumn42.Header.VisiblePosition = 0
        UltraGridColumn43.Header.VisiblePosition = 1
        UltraGridColumn44.Header.VisiblePosition = 2
        UltraGridColumn114.Header.VisiblePosition = 3
        UltraGridColumn115.Header.VisiblePosition = 4
        UltraGridColumn116.Header.VisiblePosition = 5
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Me.Grid.DisplayLayout.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
        Me.Grid.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance14
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(5, 177)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(973, 466)
        Me.Grid.TabIndex = 66
        '
        'BondsBindingSource
        '
        Me.BondsBindingSource.DataMember = "Pel_BonosVendidos"
        Me.BondsBindingSource.DataSource = Me.BondsDataSet
        '
        'BondsDataSet
        '
        Me.BondsDataSet.DataSetName = "DsBonosVendidos"
        Me.BondsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance15
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(232, 11)
        Me.HelpButton.Name = "Ayuda"
        Me.HelpButton.PressedAppearance = Appearance15
        Me.HelpButton.Size = New System.Drawing.Size(136, 47)
        Me.HelpButton.TabIndex = 81
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'MarkAllButton
        '
        Me.MarkAllButton.Appearance = Appearance16
        Me.MarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.MarkAllButton.ConHover = True
        Me.MarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.MarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.MarkAllButton.Image = Nothing
        Me.MarkAllButton.Location = New System.Drawing.Point(430, 11)
        Me.MarkAllButton.Name = "MarcarTodo"
        Me.MarkAllButton.PressedAppearance = Appearance16
        Me.MarkAllButton.Size = New System.Drawing.Size(136, 47)
        Me.MarkAllButton.TabIndex = 82
        Me.MarkAllButton.Text = "Marcar Todo"
        Me.MarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'UnmarkAllButton
        '
        Me.UnmarkAllButton.Appearance = Appearance17
        Me.UnmarkAllButton.BackColor = System.Drawing.Color.Transparent
        Me.UnmarkAllButton.ConHover = True
        Me.UnmarkAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UnmarkAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnmarkAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.UnmarkAllButton.Image = Nothing
        Me.UnmarkAllButton.Location = New System.Drawing.Point(628, 11)
        Me.UnmarkAllButton.Name = "DesmarcarTodo"
        Me.UnmarkAllButton.PressedAppearance = Appearance17
        Me.UnmarkAllButton.Size = New System.Drawing.Size(136, 47)
        Me.UnmarkAllButton.TabIndex = 83
        Me.UnmarkAllButton.Text = "Desmarcar Todo"
        Me.UnmarkAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnmarkAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'DeleteSelectedButton
        '
        Me.DeleteSelectedButton.Appearance = Appearance18
        Me.DeleteSelectedButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteSelectedButton.ConHover = True
        Me.DeleteSelectedButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteSelectedButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteSelectedButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.DeleteSelectedButton.Image = Nothing
        Me.DeleteSelectedButton.Location = New System.Drawing.Point(826, 11)
        Me.DeleteSelectedButton.Name = "CobrarSeleccion"
        Me.DeleteSelectedButton.PressedAppearance = Appearance18
        Me.DeleteSelectedButton.Size = New System.Drawing.Size(136, 47)
        Me.DeleteSelectedButton.TabIndex = 84
        Me.DeleteSelectedButton.Text = "Borrar Bonos Seleccionados"
        Me.DeleteSelectedButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteSelectedButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance19
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(34, 11)
        Me.ExitButton.Name = "Funcion6"
        Me.ExitButton.PressedAppearance = Appearance19
        Me.ExitButton.Size = New System.Drawing.Size(136, 47)
        Me.ExitButton.TabIndex = 85
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SoldBondsDraftForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(998, 733)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormBorradorDeBonosVendidos"
        Me.Text = "BORRADOR DE BONOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.InitialClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ShowOptionSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalBondCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialBondCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalClientCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BondsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BondsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InitialClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Fecha_CaducidadLabel As System.Windows.Forms.Label
    Friend WithEvents InitialClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents InitialDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents FinalClientCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FinalClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents FinalBondCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents InitialBondCodeEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BondsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BondsDataSet As CapaDatos.DsBonosVendidos
    Friend WithEvents ShowOptionSet As CapaUtil.TellaNoEditorOption
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteSelectedButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UnmarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MarkAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FinalClientSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents InitialClientSearchButton As CapaUtil.TellaNoBotonClick
#End Region
End Class
