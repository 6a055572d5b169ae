<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultipleGraphicsAssignmentForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("DTAMG", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modificado")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gr_Actual")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Gr_Nuevo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Txt1")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Txt2")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Txt3")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Erroneo")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ReplaceButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UpdateAndExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GraphicsListBox = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGrid = New CapaUtil.TellaNoGrid()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatalogDataSet = New CapaDatos.DsAMG()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ArticleSearchEnd = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleSearchStart = New CapaUtil.TellaNoBotonBuscador()
        Me.ArticleEndUnit = New CapaUtil.TellaNoEditorNumerico()
        Me.ArticleStartUnit = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DeptoSearchEnd = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptoEndUnit = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DeptoSearchStart = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptoStartUnit = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ItemTypeOption = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NewThumbnail = New CapaUtil.zPLU()
        Me.ActualThumbnail = New CapaUtil.zPLU()
        Me.CancelAndExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadDataButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.DeleteTableButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.UncheckAllButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ArticleEndUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleStartUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptoEndUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptoStartUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ItemTypeOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.UncheckAllButton)
        Me.PanelPie.Controls.Add(Me.DeleteTableButton)
        Me.PanelPie.Controls.Add(Me.LoadDataButton)
        Me.PanelPie.Controls.Add(Me.CancelAndExitButton)
        Me.PanelPie.Controls.Add(Me.ReplaceButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Controls.Add(Me.UpdateAndExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 527)
        Me.PanelPie.Size = New System.Drawing.Size(1010, 127)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(1010, 654)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'ReplaceButton
        '
        Me.ReplaceButton.Appearance = Appearance90
        Me.ReplaceButton.BackColor = System.Drawing.Color.Transparent
        Me.ReplaceButton.ConHover = True
        Me.ReplaceButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ReplaceButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Anadir
        Me.ReplaceButton.Image = Nothing
        Me.ReplaceButton.Location = New System.Drawing.Point(265, 17)
        Me.ReplaceButton.Name = "btnSustituir"
        Me.ReplaceButton.PressedAppearance = Appearance90
        Me.ReplaceButton.Size = New System.Drawing.Size(226, 40)
        Me.ReplaceButton.TabIndex = 70
        Me.ReplaceButton.Text = "SUSTITUIR"
        Me.ReplaceButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReplaceButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UpdateAndExitButton
        '
        Me.UpdateAndExitButton.Appearance = Appearance104
        Me.UpdateAndExitButton.BackColor = System.Drawing.Color.Transparent
        Me.UpdateAndExitButton.ConHover = True
        Me.UpdateAndExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpdateAndExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateAndExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.UpdateAndExitButton.Image = Nothing
        Me.UpdateAndExitButton.Location = New System.Drawing.Point(769, 17)
        Me.UpdateAndExitButton.Name = "btnActualizarYSalir"
        Me.UpdateAndExitButton.PressedAppearance = Appearance104
        Me.UpdateAndExitButton.Size = New System.Drawing.Size(226, 40)
        Me.UpdateAndExitButton.TabIndex = 69
        Me.UpdateAndExitButton.Text = "ACTUALIZAR Y SALIR"
        Me.UpdateAndExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpdateAndExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance22
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(265, 70)
        Me.HelpButton.Name = "btnAyuda"
        Me.HelpButton.PressedAppearance = Appearance22
        Me.HelpButton.Size = New System.Drawing.Size(226, 40)
        Me.HelpButton.TabIndex = 68
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(8, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1002, 521)
        Me.Panel1.TabIndex = 466
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(998, 507)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GraphicsListBox)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(271, 478)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        '
        'GraphicsListBox
        '
        Me.GraphicsListBox.FormattingEnabled = True
        Me.GraphicsListBox.ItemHeight = 18
        Me.GraphicsListBox.Location = New System.Drawing.Point(6, 51)
        Me.GraphicsListBox.Name = "LB"
        Me.GraphicsListBox.Size = New System.Drawing.Size(256, 418)
        Me.GraphicsListBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 28)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "GRÁFICOS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGrid)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Location = New System.Drawing.Point(285, 164)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(713, 343)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        '
        'DataGrid
        '
        Me.DataGrid.ArribaAbajo = False
        Me.DataGrid.AsignarLayoutEdicion = True
        Me.DataGrid.AsignarLayoutLectura = False
        Me.DataGrid.BloquearEdicion = False
        Me.DataGrid.DataSource = Me.DataBindingSource
        Appearance94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGrid.DisplayLayout.Appearance = Appearance94
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 112
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.DataGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.DataGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DataGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.DataGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.DataGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.[Free]
        Appearance57.BackColor = System.Drawing.Color.White
        Appearance57.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DataGrid.DisplayLayout.Override.FixedRowAppearance = Appearance57
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.DataGrid.DisplayLayout.Override.HeaderAppearance = Appearance20
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance48
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGrid.DisplayLayout.Override.RowAppearance = Appearance100
        Appearance109.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance109
        Appearance83.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance83
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance36
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance89
        Me.DataGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.DataGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid.Location = New System.Drawing.Point(0, 42)
        Me.DataGrid.Name = "Grid"
        Me.DataGrid.Size = New System.Drawing.Size(693, 281)
        Me.DataGrid.TabIndex = 410
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "DTAMG"
        Me.DataBindingSource.DataSource = Me.CatalogDataSet
        '
        'CatalogDataSet
        '
        Me.CatalogDataSet.DataSetName = "DsAMG"
        Me.CatalogDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(693, 28)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "DEPARTAMENTOS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ArticleSearchEnd)
        Me.GroupBox4.Controls.Add(Me.ArticleSearchStart)
        Me.GroupBox4.Controls.Add(Me.ArticleEndUnit)
        Me.GroupBox4.Controls.Add(Me.ArticleStartUnit)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.DeptoSearchEnd)
        Me.GroupBox4.Controls.Add(Me.DeptoEndUnit)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.DeptoSearchStart)
        Me.GroupBox4.Controls.Add(Me.DeptoStartUnit)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(675, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(303, 148)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        '
        'ArticleSearchEnd
        '
        Me.ArticleSearchEnd.CausesValidation = False
        Me.ArticleSearchEnd.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchEnd.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchEnd.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchEnd.Cfg04_WhereSQL = ""
        Me.ArticleSearchEnd.Cfg05_OrderBySQL = ""
        Me.ArticleSearchEnd.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchEnd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchEnd.Location = New System.Drawing.Point(268, 110)
        Me.ArticleSearchEnd.Name = "ArtBuscar2"
        Me.ArticleSearchEnd.Size = New System.Drawing.Size(28, 27)
        Me.ArticleSearchEnd.TabIndex = 471
        Me.ArticleSearchEnd.TabStop = False
        Me.ArticleSearchEnd.Text = "..."
        Me.ArticleSearchEnd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchEnd.UseVisualStyleBackColor = True
        '
        'ArticleSearchStart
        '
        Me.ArticleSearchStart.CausesValidation = False
        Me.ArticleSearchStart.Cfg01_ControlEnlace = Nothing
        Me.ArticleSearchStart.Cfg02_TablaSQL = Nothing
        Me.ArticleSearchStart.Cfg03_ColumnasSQL = "*"
        Me.ArticleSearchStart.Cfg04_WhereSQL = ""
        Me.ArticleSearchStart.Cfg05_OrderBySQL = ""
        Me.ArticleSearchStart.Cfg06_Enlazado_A_Clave = False
        Me.ArticleSearchStart.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleSearchStart.Location = New System.Drawing.Point(268, 80)
        Me.ArticleSearchStart.Name = "ArtBuscar1"
        Me.ArticleSearchStart.Size = New System.Drawing.Size(28, 27)
        Me.ArticleSearchStart.TabIndex = 470
        Me.ArticleSearchStart.TabStop = False
        Me.ArticleSearchStart.Text = "..."
        Me.ArticleSearchStart.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ArticleSearchStart.UseVisualStyleBackColor = True
        '
        'ArticleEndUnit
        '
        Me.ArticleEndUnit.Location = New System.Drawing.Point(97, 113)
        Me.ArticleEndUnit.Name = "UMArt2"
        Me.ArticleEndUnit.Size = New System.Drawing.Size(165, 27)
        Me.ArticleEndUnit.TabIndex = 469
        Me.ArticleEndUnit.Value = Nothing
        '
        'ArticleStartUnit
        '
        Me.ArticleStartUnit.Location = New System.Drawing.Point(97, 80)
        Me.ArticleStartUnit.Name = "UMArt1"
        Me.ArticleStartUnit.Size = New System.Drawing.Size(165, 27)
        Me.ArticleStartUnit.TabIndex = 468
        Me.ArticleStartUnit.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 19)
        Me.Label8.TabIndex = 467
        Me.Label8.Text = "Art. Fin."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 19)
        Me.Label7.TabIndex = 466
        Me.Label7.Text = "Art. Ini."
        '
        'DeptoSearchEnd
        '
        Me.DeptoSearchEnd.CausesValidation = False
        Me.DeptoSearchEnd.Cfg01_ControlEnlace = Nothing
        Me.DeptoSearchEnd.Cfg02_TablaSQL = Nothing
        Me.DeptoSearchEnd.Cfg03_ColumnasSQL = "*"
        Me.DeptoSearchEnd.Cfg04_WhereSQL = ""
        Me.DeptoSearchEnd.Cfg05_OrderBySQL = ""
        Me.DeptoSearchEnd.Cfg06_Enlazado_A_Clave = False
        Me.DeptoSearchEnd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptoSearchEnd.Location = New System.Drawing.Point(157, 47)
        Me.DeptoSearchEnd.Name = "DeptoBuscar2"
        Me.DeptoSearchEnd.Size = New System.Drawing.Size(28, 27)
        Me.DeptoSearchEnd.TabIndex = 465
        Me.DeptoSearchEnd.TabStop = False
        Me.DeptoSearchEnd.Text = "..."
        Me.DeptoSearchEnd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptoSearchEnd.UseVisualStyleBackColor = True
        '
        'DeptoEndUnit
        '
        Me.DeptoEndUnit.Location = New System.Drawing.Point(97, 48)
        Me.DeptoEndUnit.Name = "UMDepto2"
        Me.DeptoEndUnit.Size = New System.Drawing.Size(54, 27)
        Me.DeptoEndUnit.TabIndex = 464
        Me.DeptoEndUnit.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 19)
        Me.Label4.TabIndex = 463
        Me.Label4.Text = "Depto. Fin."
        '
        'DeptoSearchStart
        '
        Me.DeptoSearchStart.CausesValidation = False
        Me.DeptoSearchStart.Cfg01_ControlEnlace = Nothing
        Me.DeptoSearchStart.Cfg02_TablaSQL = Nothing
        Me.DeptoSearchStart.Cfg03_ColumnasSQL = "*"
        Me.DeptoSearchStart.Cfg04_WhereSQL = ""
        Me.DeptoSearchStart.Cfg05_OrderBySQL = ""
        Me.DeptoSearchStart.Cfg06_Enlazado_A_Clave = False
        Me.DeptoSearchStart.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptoSearchStart.Location = New System.Drawing.Point(157, 15)
        Me.DeptoSearchStart.Name = "DeptoBuscar1"
        Me.DeptoSearchStart.Size = New System.Drawing.Size(28, 27)
        Me.DeptoSearchStart.TabIndex = 462
        Me.DeptoSearchStart.TabStop = False
        Me.DeptoSearchStart.Text = "..."
        Me.DeptoSearchStart.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptoSearchStart.UseVisualStyleBackColor = True
        '
        'DeptoStartUnit
        '
        Me.DeptoStartUnit.Location = New System.Drawing.Point(97, 17)
        Me.DeptoStartUnit.Name = "UMDepto1"
        Me.DeptoStartUnit.Size = New System.Drawing.Size(54, 27)
        Me.DeptoStartUnit.TabIndex = 461
        Me.DeptoStartUnit.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 19)
        Me.Label6.TabIndex = 460
        Me.Label6.Text = "Depto. Ini."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ItemTypeOption)
        Me.GroupBox3.Location = New System.Drawing.Point(511, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 148)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'ItemTypeOption
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance42.ForeColorDisabled = System.Drawing.Color.White
        Me.ItemTypeOption.Appearance = Appearance42
        Me.ItemTypeOption.BackColor = System.Drawing.Color.Transparent
        Me.ItemTypeOption.BloquearEdicion = False
        Me.ItemTypeOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance47.BackColor = System.Drawing.Color.Transparent
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 12.0!
        Appearance47.ForeColor = System.Drawing.Color.Black
        Me.ItemTypeOption.ItemAppearance = Appearance47
        ValueListItem14.DataValue = CType(1, Decimal)
        ValueListItem14.DisplayText = "Departamentos"
        ValueListItem15.DataValue = CType(2, Decimal)
        ValueListItem15.DisplayText = "Artículos"
        Me.ItemTypeOption.Items.Add(ValueListItem14)
        Me.ItemTypeOption.Items.Add(ValueListItem15)
        Me.ItemTypeOption.ItemSpacingVertical = 15
        Me.ItemTypeOption.Location = New System.Drawing.Point(12, 41)
        Me.ItemTypeOption.Name = "Opt"
        Me.ItemTypeOption.Size = New System.Drawing.Size(144, 79)
        Me.ItemTypeOption.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NewThumbnail)
        Me.GroupBox2.Controls.Add(Me.ActualThumbnail)
        Me.GroupBox2.Location = New System.Drawing.Point(285, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 148)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(114, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 22)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "NUEVA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ACTUAL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewThumbnail
        '
        Me.NewThumbnail.AltoImagen = 58
        Me.NewThumbnail.AnchoImagen = 58
        Me.NewThumbnail.Codigo = ""
        Me.NewThumbnail.ColorBorde = System.Drawing.Color.Black
        Me.NewThumbnail.ColorDegradado = False
        Me.NewThumbnail.ColorFondo = System.Drawing.Color.Green
        Me.NewThumbnail.ColorFondoOle = CType(16777215, Long)
        Me.NewThumbnail.ColorLetra = System.Drawing.Color.White
        Me.NewThumbnail.ColorLetraOle = CType(0, Long)
        Me.NewThumbnail.ColorSubtitulo = System.Drawing.Color.Black
        Me.NewThumbnail.Deshabilitado = False
        Me.NewThumbnail.Enabled = False
        Me.NewThumbnail.IndiceEnContenedor = -1
        Me.NewThumbnail.Location = New System.Drawing.Point(137, 66)
        Me.NewThumbnail.Name = "ZPLU2"
        Me.NewThumbnail.Size = New System.Drawing.Size(58, 58)
        Me.NewThumbnail.Subtitulo = False
        Me.NewThumbnail.TabIndex = 0
        Me.NewThumbnail.TabStop = False
        Me.NewThumbnail.TamanyoBorde = 1
        Me.NewThumbnail.Text = "ZPLU2"
        Me.NewThumbnail.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'ActualThumbnail
        '
        Me.ActualThumbnail.AltoImagen = 58
        Me.ActualThumbnail.AnchoImagen = 58
        Me.ActualThumbnail.BackColor = System.Drawing.Color.Black
        Me.ActualThumbnail.Codigo = ""
        Me.ActualThumbnail.ColorBorde = System.Drawing.Color.Black
        Me.ActualThumbnail.ColorDegradado = False
        Me.ActualThumbnail.ColorFondo = System.Drawing.Color.Green
        Me.ActualThumbnail.ColorFondoOle = CType(16777215, Long)
        Me.ActualThumbnail.ColorLetra = System.Drawing.Color.White
        Me.ActualThumbnail.ColorLetraOle = CType(0, Long)
        Me.ActualThumbnail.ColorSubtitulo = System.Drawing.Color.Black
        Me.ActualThumbnail.Deshabilitado = False
        Me.ActualThumbnail.Enabled = False
        Me.ActualThumbnail.IndiceEnContenedor = -1
        Me.ActualThumbnail.Location = New System.Drawing.Point(29, 66)
        Me.ActualThumbnail.Name = "ZPLU1"
        Me.ActualThumbnail.Size = New System.Drawing.Size(58, 58)
        Me.ActualThumbnail.Subtitulo = False
        Me.ActualThumbnail.TabIndex = 0
        Me.ActualThumbnail.TabStop = False
        Me.ActualThumbnail.TamanyoBorde = 1
        Me.ActualThumbnail.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.GráficoYLetras
        '
        'CancelAndExitButton
        '
        Me.CancelAndExitButton.Appearance = Appearance91
        Me.CancelAndExitButton.BackColor = System.Drawing.Color.Transparent
        Me.CancelAndExitButton.ConHover = True
        Me.CancelAndExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CancelAndExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelAndExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.cancelar
        Me.CancelAndExitButton.Image = Nothing
        Me.CancelAndExitButton.Location = New System.Drawing.Point(769, 70)
        Me.CancelAndExitButton.Name = "btnCancelarYSalir"
        Me.CancelAndExitButton.PressedAppearance = Appearance91
        Me.CancelAndExitButton.Size = New System.Drawing.Size(226, 40)
        Me.CancelAndExitButton.TabIndex = 71
        Me.CancelAndExitButton.Text = "CANCELAR Y SALIR"
        Me.CancelAndExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelAndExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Cancelar
        '
        'LoadDataButton
        '
        Me.LoadDataButton.Appearance = Appearance111
        Me.LoadDataButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadDataButton.ConHover = True
        Me.LoadDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.LoadDataButton.Image = Nothing
        Me.LoadDataButton.Location = New System.Drawing.Point(11, 17)
        Me.LoadDataButton.Name = "btnCargarDatos"
        Me.LoadDataButton.PressedAppearance = Appearance111
        Me.LoadDataButton.Size = New System.Drawing.Size(226, 40)
        Me.LoadDataButton.TabIndex = 72
        Me.LoadDataButton.Text = "CARGAR DATOS"
        Me.LoadDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeleteTableButton
        '
        Me.DeleteTableButton.Appearance = Appearance92
        Me.DeleteTableButton.BackColor = System.Drawing.Color.Transparent
        Me.DeleteTableButton.ConHover = True
        Me.DeleteTableButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DeleteTableButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteTableButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.borrar
        Me.DeleteTableButton.Image = Nothing
        Me.DeleteTableButton.Location = New System.Drawing.Point(11, 70)
        Me.DeleteTableButton.Name = "btnBorrarTabla"
        Me.DeleteTableButton.PressedAppearance = Appearance92
        Me.DeleteTableButton.Size = New System.Drawing.Size(226, 40)
        Me.DeleteTableButton.TabIndex = 73
        Me.DeleteTableButton.Text = "BORRAR TABLA"
        Me.DeleteTableButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeleteTableButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'UncheckAllButton
        '
        Me.UncheckAllButton.Appearance = Appearance93
        Me.UncheckAllButton.BackColor = System.Drawing.Color.Transparent
        Me.UncheckAllButton.ConHover = True
        Me.UncheckAllButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UncheckAllButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UncheckAllButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.borrar
        Me.UncheckAllButton.Image = Nothing
        Me.UncheckAllButton.Location = New System.Drawing.Point(517, 17)
        Me.UncheckAllButton.Name = "btnDesmarcar"
        Me.UncheckAllButton.PressedAppearance = Appearance93
        Me.UncheckAllButton.Size = New System.Drawing.Size(226, 40)
        Me.UncheckAllButton.TabIndex = 74
        Me.UncheckAllButton.Text = "DESMARCAR"
        Me.UncheckAllButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UncheckAllButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'MultipleGraphicsAssignmentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 654)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormAsignacionMultipleGraficos"
        Me.Text = "ASIGNACIÓN MÚLTIPLE DE GRÁFICOS"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ArticleEndUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleStartUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptoEndUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptoStartUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ItemTypeOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ReplaceButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents UpdateAndExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents UncheckAllButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeleteTableButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As Label
    Friend WithEvents GraphicsListBox As ListBox
    Friend WithEvents ActualThumbnail As CapaUtil.zPLU
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ItemTypeOption As CapaUtil.TellaNoEditorOption
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents NewThumbnail As CapaUtil.zPLU
    Friend WithEvents DeptoSearchEnd As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptoEndUnit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As Label
    Friend WithEvents DeptoSearchStart As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptoStartUnit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ArticleSearchEnd As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleSearchStart As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ArticleEndUnit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ArticleStartUnit As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DataGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DataBindingSource As BindingSource
    Friend WithEvents CatalogDataSet As CapaDatos.DsAMG
    Friend WithEvents CancelAndExitButton As CapaUtil.TellaNoBotonSinFoco
End Class
