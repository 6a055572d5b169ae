Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphicsAssignmentForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ArticulosGraficos", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Departamento")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Departamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin1")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin2")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desc_Graf_Lin3")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Grafico")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modificado")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.ArticlesGrid = New CapaUtil.TellaNoGrid()
        Me.ArticlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArticlesDataSet = New CapaDatosProcesos.DsEntradaMasivaArticulos()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SearchTextBox = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ItemList = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LoadButton = New CapaUtil.TellaNoBotonClick()
        Me.ItemEndSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ItemStartSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.PluEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.PluStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DeptEndSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DeptStartSearchButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DeptStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ModeOptions = New CapaUtil.TellaNoEditorOption()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ClearPluButton = New CapaUtil.TellaNoBotonClick()
        Me.AssignPluButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CurrentPlu = New CapaUtil.zPLU()
        Me.NewPlu = New CapaUtil.zPLU()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DeptDataSet = New CapaDatos.DsAMG()
        Me.DeptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SearchTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PluEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ModeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DeptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.RefreshButton)
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.HelpButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 647)
        Me.PanelPie.Size = New System.Drawing.Size(1013, 54)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Label5)
        Me.PanelPpal.Controls.Add(Me.GroupBox4)
        Me.PanelPpal.Controls.Add(Me.GroupBox3)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Controls.Add(Me.GroupBox6)
        Me.PanelPpal.Controls.Add(Me.ArticlesGrid)
        Me.PanelPpal.Size = New System.Drawing.Size(1013, 701)
        Me.PanelPpal.Controls.SetChildIndex(Me.ArticlesGrid, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label5, 0)
        '
        'ArticlesGrid
        '
        Me.ArticlesGrid.ArribaAbajo = False
        Me.ArticlesGrid.AsignarLayoutEdicion = True
        Me.ArticlesGrid.AsignarLayoutLectura = False
        Me.ArticlesGrid.BloquearEdicion = False
        Me.ArticlesGrid.DataSource = Me.ArticlesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Appearance = Appearance1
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
        Me.ArticlesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticlesGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticlesGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticlesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticlesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.ArticlesGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticlesGrid.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticlesGrid.Location = New System.Drawing.Point(274, 186)
        Me.ArticlesGrid.Name = "UG"
        Me.ArticlesGrid.Size = New System.Drawing.Size(736, 455)
        Me.ArticlesGrid.TabIndex = 73
        '
        'ArticlesBindingSource
        '
        Me.ArticlesBindingSource.DataMember = "ArticulosGraficos"
        Me.ArticlesBindingSource.DataSource = Me.ArticlesDataSet
        '
        'ArticlesDataSet
        '
        Me.ArticlesDataSet.DataSetName = "DsEntradaMasivaArticulos"
        Me.ArticlesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance11
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(302, 9)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance11
        Me.HelpButton.Size = New System.Drawing.Size(146, 34)
        Me.HelpButton.TabIndex = 94
        Me.HelpButton.Text = "Ayuda"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance12
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(560, 9)
        Me.ClearScreenButton.Name = "btn_borrar_pantalla"
        Me.ClearScreenButton.PressedAppearance = Appearance12
        Me.ClearScreenButton.Size = New System.Drawing.Size(146, 34)
        Me.ClearScreenButton.TabIndex = 95
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance13
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Refrescar
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(818, 9)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance13
        Me.RefreshButton.Size = New System.Drawing.Size(146, 34)
        Me.RefreshButton.TabIndex = 96
        Me.RefreshButton.Text = "Actualizar"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance14
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(44, 9)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance14
        Me.ExitButton.Size = New System.Drawing.Size(146, 34)
        Me.ExitButton.TabIndex = 97
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.salir
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.ItemList)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(265, 638)
        Me.GroupBox6.TabIndex = 74
        Me.GroupBox6.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SearchTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 568)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 67)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SearchTextBox.Location = New System.Drawing.Point(6, 25)
        Me.SearchTextBox.Name = "txtBusca"
        Me.SearchTextBox.Size = New System.Drawing.Size(244, 22)
        Me.SearchTextBox.TabIndex = 73
        '
        'ItemList
        '
        Me.ItemList.FormattingEnabled = True
        Me.ItemList.ItemHeight = 18
        Me.ItemList.Location = New System.Drawing.Point(6, 51)
        Me.ItemList.Name = "LB"
        Me.ItemList.Size = New System.Drawing.Size(256, 508)
        Me.ItemList.TabIndex = 0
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LoadButton)
        Me.GroupBox4.Controls.Add(Me.ItemEndSearchButton)
        Me.GroupBox4.Controls.Add(Me.ItemStartSearchButton)
        Me.GroupBox4.Controls.Add(Me.PluEndEditor)
        Me.GroupBox4.Controls.Add(Me.PluStartEditor)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.DeptEndSearchButton)
        Me.GroupBox4.Controls.Add(Me.DeptEndEditor)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.DeptStartSearchButton)
        Me.GroupBox4.Controls.Add(Me.DeptStartEditor)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(663, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(347, 148)
        Me.GroupBox4.TabIndex = 77
        Me.GroupBox4.TabStop = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.CausesValidation = False
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Location = New System.Drawing.Point(222, 16)
        Me.LoadButton.Name = "BtnCargar"
        Me.LoadButton.Size = New System.Drawing.Size(108, 25)
        Me.LoadButton.TabIndex = 472
        Me.LoadButton.TabStop = False
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'ItemEndSearchButton
        '
        Me.ItemEndSearchButton.CausesValidation = False
        Me.ItemEndSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ItemEndSearchButton.Cfg02_TablaSQL = Nothing
        Me.ItemEndSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ItemEndSearchButton.Cfg04_WhereSQL = ""
        Me.ItemEndSearchButton.Cfg05_OrderBySQL = ""
        Me.ItemEndSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ItemEndSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemEndSearchButton.Location = New System.Drawing.Point(289, 110)
        Me.ItemEndSearchButton.Name = "ArtBuscar2"
        Me.ItemEndSearchButton.Size = New System.Drawing.Size(28, 27)
        Me.ItemEndSearchButton.TabIndex = 471
        Me.ItemEndSearchButton.TabStop = False
        Me.ItemEndSearchButton.Text = "..."
        Me.ItemEndSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemEndSearchButton.UseVisualStyleBackColor = True
        '
        'ItemStartSearchButton
        '
        Me.ItemStartSearchButton.CausesValidation = False
        Me.ItemStartSearchButton.Cfg01_ControlEnlace = Nothing
        Me.ItemStartSearchButton.Cfg02_TablaSQL = Nothing
        Me.ItemStartSearchButton.Cfg03_ColumnasSQL = "*"
        Me.ItemStartSearchButton.Cfg04_WhereSQL = ""
        Me.ItemStartSearchButton.Cfg05_OrderBySQL = ""
        Me.ItemStartSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.ItemStartSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemStartSearchButton.Location = New System.Drawing.Point(289, 80)
        Me.ItemStartSearchButton.Name = "ArtBuscar1"
        Me.ItemStartSearchButton.Size = New System.Drawing.Size(28, 27)
        Me.ItemStartSearchButton.TabIndex = 470
        Me.ItemStartSearchButton.TabStop = False
        Me.ItemStartSearchButton.Text = "..."
        Me.ItemStartSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemStartSearchButton.UseVisualStyleBackColor = True
        '
        'PluEndEditor
        '
        Me.PluEndEditor.Location = New System.Drawing.Point(118, 113)
        Me.PluEndEditor.MaskInput = "nnnnnnnnnnnnn"
        Me.PluEndEditor.Name = "PluFin"
        Me.PluEndEditor.Size = New System.Drawing.Size(165, 27)
        Me.PluEndEditor.TabIndex = 469
        Me.PluEndEditor.Value = Nothing
        '
        'PluStartEditor
        '
        Me.PluStartEditor.Location = New System.Drawing.Point(118, 80)
        Me.PluStartEditor.MaskInput = "nnnnnnnnnnnnn"
        Me.PluStartEditor.Name = "PluIni"
        Me.PluStartEditor.Size = New System.Drawing.Size(165, 27)
        Me.PluStartEditor.TabIndex = 468
        Me.PluStartEditor.Value = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 19)
        Me.Label8.TabIndex = 467
        Me.Label8.Text = "Art. Fin."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(27, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 19)
        Me.Label7.TabIndex = 466
        Me.Label7.Text = "Art. Ini."
        '
        'DeptEndSearchButton
        '
        Me.DeptEndSearchButton.CausesValidation = False
        Me.DeptEndSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DeptEndSearchButton.Cfg02_TablaSQL = Nothing
        Me.DeptEndSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DeptEndSearchButton.Cfg04_WhereSQL = ""
        Me.DeptEndSearchButton.Cfg05_OrderBySQL = ""
        Me.DeptEndSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DeptEndSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptEndSearchButton.Location = New System.Drawing.Point(178, 47)
        Me.DeptEndSearchButton.Name = "DeptoBuscar2"
        Me.DeptEndSearchButton.Size = New System.Drawing.Size(28, 27)
        Me.DeptEndSearchButton.TabIndex = 465
        Me.DeptEndSearchButton.TabStop = False
        Me.DeptEndSearchButton.Text = "..."
        Me.DeptEndSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptEndSearchButton.UseVisualStyleBackColor = True
        '
        'DeptEndEditor
        '
        Me.DeptEndEditor.Location = New System.Drawing.Point(118, 48)
        Me.DeptEndEditor.MaskInput = "nnn"
        Me.DeptEndEditor.Name = "DeparFin"
        Me.DeptEndEditor.Size = New System.Drawing.Size(54, 27)
        Me.DeptEndEditor.TabIndex = 464
        Me.DeptEndEditor.Value = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 19)
        Me.Label4.TabIndex = 463
        Me.Label4.Text = "Depto. Fin."
        '
        'DeptStartSearchButton
        '
        Me.DeptStartSearchButton.CausesValidation = False
        Me.DeptStartSearchButton.Cfg01_ControlEnlace = Nothing
        Me.DeptStartSearchButton.Cfg02_TablaSQL = Nothing
        Me.DeptStartSearchButton.Cfg03_ColumnasSQL = "*"
        Me.DeptStartSearchButton.Cfg04_WhereSQL = ""
        Me.DeptStartSearchButton.Cfg05_OrderBySQL = ""
        Me.DeptStartSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.DeptStartSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptStartSearchButton.Location = New System.Drawing.Point(178, 15)
        Me.DeptStartSearchButton.Name = "DeptoBuscar1"
        Me.DeptStartSearchButton.Size = New System.Drawing.Size(28, 27)
        Me.DeptStartSearchButton.TabIndex = 462
        Me.DeptStartSearchButton.TabStop = False
        Me.DeptStartSearchButton.Text = "..."
        Me.DeptStartSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeptStartSearchButton.UseVisualStyleBackColor = True
        '
        'DeptStartEditor
        '
        Me.DeptStartEditor.Location = New System.Drawing.Point(118, 17)
        Me.DeptStartEditor.MaskInput = "nnn"
        Me.DeptStartEditor.Name = "DeparIni"
        Me.DeptStartEditor.Size = New System.Drawing.Size(54, 27)
        Me.DeptStartEditor.TabIndex = 461
        Me.DeptStartEditor.Value = Nothing
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 19)
        Me.Label6.TabIndex = 460
        Me.Label6.Text = "Depto. Ini."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ModeOptions)
        Me.GroupBox3.Location = New System.Drawing.Point(500, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(157, 148)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        '
        'ModeOptions
        '
        Appearance15.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance15.ForeColorDisabled = System.Drawing.Color.White
        Me.ModeOptions.Appearance = Appearance15
        Me.ModeOptions.BackColor = System.Drawing.Color.Transparent
        Me.ModeOptions.BloquearEdicion = False
        Me.ModeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 12.0!
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.ModeOptions.ItemAppearance = Appearance16
        ValueListItem1.DataValue = CType(1, Decimal)
        ValueListItem1.DisplayText = "Departamentos"
        ValueListItem2.DataValue = CType(2, Decimal)
        ValueListItem2.DisplayText = "Artículos"
        Me.ModeOptions.Items.Add(ValueListItem1)
        Me.ModeOptions.Items.Add(ValueListItem2)
        Me.ModeOptions.ItemSpacingVertical = 15
        Me.ModeOptions.Location = New System.Drawing.Point(12, 41)
        Me.ModeOptions.Name = "Opt"
        Me.ModeOptions.Size = New System.Drawing.Size(144, 79)
        Me.ModeOptions.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ClearPluButton)
        Me.GroupBox2.Controls.Add(Me.AssignPluButton)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.CurrentPlu)
        Me.GroupBox2.Controls.Add(Me.NewPlu)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 148)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        '
        'ClearPluButton
        '
        Me.ClearPluButton.CausesValidation = False
        Me.ClearPluButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearPluButton.Image = My.Resources.Resources.yvf
        Me.ClearPluButton.Location = New System.Drawing.Point(143, 116)
        Me.ClearPluButton.Name = "BtnBorrarPLU"
        Me.ClearPluButton.Size = New System.Drawing.Size(52, 24)
        Me.ClearPluButton.TabIndex = 433
        Me.ClearPluButton.TabStop = False
        Me.ClearPluButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ClearPluButton.UseVisualStyleBackColor = True
        '
        'AssignPluButton
        '
        Me.AssignPluButton.BackColor = System.Drawing.Color.Transparent
        Me.AssignPluButton.CausesValidation = False
        Me.AssignPluButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssignPluButton.Location = New System.Drawing.Point(29, 116)
        Me.AssignPluButton.Name = "BtnAsignarPLU"
        Me.AssignPluButton.Size = New System.Drawing.Size(108, 25)
        Me.AssignPluButton.TabIndex = 99
        Me.AssignPluButton.TabStop = False
        Me.AssignPluButton.Text = "Asignar"
        Me.AssignPluButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(114, 18)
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
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ACTUAL"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentPlu
        '
        Me.CurrentPlu.AltoImagen = 58
        Me.CurrentPlu.AnchoImagen = 58
        Me.CurrentPlu.Codigo = ""
        Me.CurrentPlu.ColorBorde = System.Drawing.Color.Black
        Me.CurrentPlu.ColorDegradado = False
        Me.CurrentPlu.ColorFondo = System.Drawing.Color.Green
        Me.CurrentPlu.ColorFondoOle = 16777215
        Me.CurrentPlu.ColorLetra = System.Drawing.Color.White
        Me.CurrentPlu.ColorLetraOle = 0
        Me.CurrentPlu.ColorSubtitulo = System.Drawing.Color.Black
        Me.CurrentPlu.Deshabilitado = False
        Me.CurrentPlu.Enabled = False
        Me.CurrentPlu.IndiceEnContenedor = -1
        Me.CurrentPlu.Location = New System.Drawing.Point(137, 49)
        Me.CurrentPlu.Name = "ZPLU2"
        Me.CurrentPlu.RadioImgPorcentaje = 0
        Me.CurrentPlu.Size = New System.Drawing.Size(58, 58)
        Me.CurrentPlu.Subtitulo = False
        Me.CurrentPlu.TabIndex = 0
        Me.CurrentPlu.TabStop = False
        Me.CurrentPlu.TamanyoBorde = 1
        Me.CurrentPlu.Text = "ZPLU2"
        Me.CurrentPlu.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'NewPlu
        '
        Me.NewPlu.AltoImagen = 58
        Me.NewPlu.AnchoImagen = 58
        Me.NewPlu.BackColor = System.Drawing.Color.Black
        Me.NewPlu.Codigo = ""
        Me.NewPlu.ColorBorde = System.Drawing.Color.Black
        Me.NewPlu.ColorDegradado = False
        Me.NewPlu.ColorFondo = System.Drawing.Color.Green
        Me.NewPlu.ColorFondoOle = 16777215
        Me.NewPlu.ColorLetra = System.Drawing.Color.White
        Me.NewPlu.ColorLetraOle = 0
        Me.NewPlu.ColorSubtitulo = System.Drawing.Color.Black
        Me.NewPlu.Deshabilitado = False
        Me.NewPlu.Enabled = False
        Me.NewPlu.IndiceEnContenedor = -1
        Me.NewPlu.Location = New System.Drawing.Point(29, 49)
        Me.NewPlu.Name = "ZPLU1"
        Me.NewPlu.RadioImgPorcentaje = 0
        Me.NewPlu.Size = New System.Drawing.Size(58, 58)
        Me.NewPlu.Subtitulo = False
        Me.NewPlu.TabIndex = 0
        Me.NewPlu.TabStop = False
        Me.NewPlu.TamanyoBorde = 1
        Me.NewPlu.TipoVisualizacion = CapaUtil.zPLU.enumTipoVisualizacion.Grafico
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(274, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(736, 28)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "DEPARTAMENTOS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeptDataSet
        '
        Me.DeptDataSet.DataSetName = "DsAMG"
        Me.DeptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DeptBindingSource
        '
        Me.DeptBindingSource.DataMember = "DTAMG"
        Me.DeptBindingSource.DataSource = Me.DeptDataSet
        '
        'GraphicsAssignmentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 701)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormModifGraficosPLUS"
        Me.Text = "Asignación de Gráficos"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        CType(Me.ArticlesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticlesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SearchTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PluEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ModeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DeptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ArticlesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticlesDataSet As CapaDatosProcesos.DsEntradaMasivaArticulos
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemList As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemEndSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ItemStartSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PluEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents PluStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DeptEndSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DeptStartSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DeptStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ModeOptions As CapaUtil.TellaNoEditorOption
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CurrentPlu As CapaUtil.zPLU
    Friend WithEvents NewPlu As CapaUtil.zPLU
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents AssignPluButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ClearPluButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeptDataSet As CapaDatos.DsAMG
    Friend WithEvents DeptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SearchTextBox As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
