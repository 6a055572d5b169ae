<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CommentProfilesForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Grupo")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Grupo")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim _UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posicion")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupsGrid = New CapaUtil.TellaNoGrid()
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfilesDataSet = New CapaDatos.DsPerfilesComentarios()
        Me.CommentsGrid = New CapaUtil.TellaNoGrid()
        Me.CommentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.NewLineButton = New System.Windows.Forms.ToolStripButton()
        Me.InsertLineButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteLineButton = New System.Windows.Forms.ToolStripButton()
        Me.UtilitiesButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CopyAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyGroupsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyCommentsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllCommentsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortCommentsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfilesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainToolStrip)
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(773, 596)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainToolStrip, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(758, 483)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupsGrid)
        Me.GroupBox1.Controls.Add(Me.CommentsGrid)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.LblCodigo)
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.LblDescripcion)
        Me.GroupBox1.Controls.Add(Me.Descripcion)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(744, 470)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(439, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(298, 15)
        Me.Label5.TabIndex = 85
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(339, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Comentarios"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(5, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 15)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Grupos de Comentarios"
        '
        'GroupsGrid
        '
        Me.GroupsGrid.ArribaAbajo = False
        Me.GroupsGrid.AsignarLayoutEdicion = True
        Me.GroupsGrid.AsignarLayoutLectura = False
        Me.GroupsGrid.BloquearEdicion = False
        Me.GroupsGrid.DataSource = Me.GroupsBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupsGrid.DisplayLayout.Appearance = Appearance1
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        UltraGridColumn1.Header.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 8
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        UltraGridColumn2.Header.Appearance = Appearance3
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 8
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        UltraGridColumn3.Header.Appearance = Appearance4
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 55
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        UltraGridColumn5.Header.Appearance = Appearance5
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 185
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Arial"
        UltraGridColumn7.Header.Appearance = Appearance6
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridColumn7.Width = 35
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn5, UltraGridColumn7})
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraGridBand1.Override.ActiveRowAppearance = Appearance7
        Me.GroupsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GroupsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.GroupsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance8.ForeColor = System.Drawing.Color.Black
        Me.GroupsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GroupsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GroupsGrid.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GroupsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupsGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance16
        Me.GroupsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GroupsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupsGrid.Location = New System.Drawing.Point(12, 94)
        Me.GroupsGrid.Name = "PerfilesGrupoComentarios"
        Me.GroupsGrid.Size = New System.Drawing.Size(315, 357)
        Me.GroupsGrid.TabIndex = 80
        '
        'GroupsBindingSource
        '
        Me.GroupsBindingSource.DataMember = "FK_PerfilesGrupoComentarios_PerfilesDeComentarios"
        Me.GroupsBindingSource.DataSource = Me.ProfilesBindingSource
        '
        'ProfilesBindingSource
        '
        Me.ProfilesBindingSource.DataMember = "PerfilesDeComentarios"
        Me.ProfilesBindingSource.DataSource = Me.ProfilesDataSet
        '
        'ProfilesDataSet
        '
        Me.ProfilesDataSet.DataSetName = "DsPerfilesComentarios"
        Me.ProfilesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommentsGrid
        '
        Me.CommentsGrid.ArribaAbajo = False
        Me.CommentsGrid.AsignarLayoutEdicion = True
        Me.CommentsGrid.AsignarLayoutLectura = False
        Me.CommentsGrid.BloquearEdicion = False
        Me.CommentsGrid.DataSource = Me.CommentsBindingSource
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Appearance = Appearance23
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        UltraGridColumn4.Header.Appearance = Appearance24
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.Width = 8
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        _UltraGridColumn1.Header.Appearance = Appearance25
        _UltraGridColumn1.Header.VisiblePosition = 1
        _UltraGridColumn1.Width = 8
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        _UltraGridColumn2.Header.Appearance = Appearance26
        _UltraGridColumn2.Header.VisiblePosition = 2
        _UltraGridColumn2.Width = 8
        Appearance27.FontData.BoldAsString = "True"
        Appearance27.FontData.Name = "Arial"
        _UltraGridColumn3.Header.Appearance = Appearance27
        _UltraGridColumn3.Header.VisiblePosition = 3
        _UltraGridColumn3.Width = 65
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        UltraGridColumn6.Header.Appearance = Appearance28
        UltraGridColumn6.Header.VisiblePosition = 4
        UltraGridColumn6.Width = 230
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        UltraGridColumn8.Header.Appearance = Appearance17
        UltraGridColumn8.Header.VisiblePosition = 5
        UltraGridColumn8.Width = 50
        _UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn4, _UltraGridColumn1, _UltraGridColumn2, _UltraGridColumn3, UltraGridColumn6, UltraGridColumn8})
        _UltraGridBand1.Override.FixedRowSortOrder = Infragistics.Win.UltraWinGrid.FixedRowSortOrder.Sorted
        Me.CommentsGrid.DisplayLayout.BandsSerializer.Add(_UltraGridBand1)
        Me.CommentsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CommentsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance18.ForeColor = System.Drawing.Color.Black
        Me.CommentsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CommentsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.CommentsGrid.DisplayLayout.Override.HeaderAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowAppearance = Appearance22
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CommentsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Appearance30.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook4.Appearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance32
        Me.CommentsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.CommentsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsGrid.Location = New System.Drawing.Point(346, 94)
        Me.CommentsGrid.Name = "PerfilesDesgloseComentarios"
        Me.CommentsGrid.Size = New System.Drawing.Size(387, 357)
        Me.CommentsGrid.TabIndex = 80
        '
        'CommentsBindingSource
        '
        Me.CommentsBindingSource.DataMember = "FK_PerfilesDesgloseComentarios_PerfilesDeComentarios"
        Me.CommentsBindingSource.DataSource = Me.ProfilesBindingSource
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = False
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = False
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(144, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 80
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(31, 23)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 76
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfilesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(83, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(55, 22)
        Me.Codigo.TabIndex = 77
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(203, 23)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 78
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProfilesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(312, 19)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(415, 22)
        Me.Descripcion.TabIndex = 79
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(323, 367)
        Me.Label3.TabIndex = 83
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(342, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(395, 367)
        Me.Label4.TabIndex = 84
        '
        'MainTabControl
        '
        Appearance33.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance33
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance34.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance34.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance34.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance34.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.Appearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.White
        Appearance35.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance35.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance35.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance35.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance35.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabControl.ClientAreaAppearance = Appearance35
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1})
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(762, 509)
        Me.MainTabControl.TabIndex = 31
        UltraTab8.TabPage = Me.UltraTabPageControl1
        UltraTab8.Text = "Perfiles"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab8})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Controls.Add(Me.GroupBox1)
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(758, 483)
        '
        'MainToolStrip
        '
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewLineButton, Me.InsertLineButton, Me.DeleteLineButton, Me.UtilitiesButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 571)
        Me.MainToolStrip.Name = "ToolStrip1"
        Me.MainToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.Azul
        Me.MainToolStrip.Size = New System.Drawing.Size(773, 25)
        Me.MainToolStrip.TabIndex = 32
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'NewLineButton
        '
        Me.NewLineButton.Image = My.Resources.Resources.yqz
        Me.NewLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewLineButton.Name = "tsbNuevaLinea"
        Me.NewLineButton.Size = New System.Drawing.Size(92, 22)
        Me.NewLineButton.Text = "Nueva Línea"
        '
        'InsertLineButton
        '
        Me.InsertLineButton.Image = My.Resources.Resources.yqd
        Me.InsertLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InsertLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.InsertLineButton.Name = "TsbInsertarLinea"
        Me.InsertLineButton.Size = New System.Drawing.Size(97, 22)
        Me.InsertLineButton.Text = "Insertar Línea"
        '
        'DeleteLineButton
        '
        Me.DeleteLineButton.Image = My.Resources.Resources.ypv
        Me.DeleteLineButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteLineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteLineButton.Name = "TsbBorrarLinea"
        Me.DeleteLineButton.Size = New System.Drawing.Size(90, 22)
        Me.DeleteLineButton.Text = "Borrar Línea"
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyAllMenuItem, Me.CopyGroupsMenuItem, Me.CopyCommentsMenuItem, Me.CopyAllCommentsMenuItem, Me.SortCommentsMenuItem})
        Me.UtilitiesButton.Image = My.Resources.Resources.yqy
        Me.UtilitiesButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UtilitiesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UtilitiesButton.Name = "TsbCopiar"
        Me.UtilitiesButton.Size = New System.Drawing.Size(88, 22)
        Me.UtilitiesButton.Text = "Utilidades"
        '
        'CopyAllMenuItem
        '
        Me.CopyAllMenuItem.Name = "CopiarTodoToolStripMenuItem"
        Me.CopyAllMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.CopyAllMenuItem.Text = "Copiar Todos los Grupos Y Todos los Comentarios"
        '
        'CopyGroupsMenuItem
        '
        Me.CopyGroupsMenuItem.Name = "CopiarGruposDeComentariosToolStripMenuItem"
        Me.CopyGroupsMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.CopyGroupsMenuItem.Text = "Copiar Todos los Grupos"
        '
        'CopyCommentsMenuItem
        '
        Me.CopyCommentsMenuItem.Name = "CopiarComentariosToolStripMenuItem"
        Me.CopyCommentsMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.CopyCommentsMenuItem.Text = "Copiar Comentarios del Grupo Seleccionado"
        '
        'CopyAllCommentsMenuItem
        '
        Me.CopyAllCommentsMenuItem.Name = "CopiarTodosLosComentariosToolStripMenuItem"
        Me.CopyAllCommentsMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.CopyAllCommentsMenuItem.Text = "Copiar Comentarios de los Grupos"
        '
        'SortCommentsMenuItem
        '
        Me.SortCommentsMenuItem.Name = "OrdenarComentariosDescripcion"
        Me.SortCommentsMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.SortCommentsMenuItem.Text = "Ordenar Comentarios por Descripción"
        '
        'CommentProfilesForm
        '
        Me.ClientSize = New System.Drawing.Size(773, 596)
        Me.Name = "FormPerfilesComentarios"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfilesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProfilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfilesDataSet As CapaDatos.DsPerfilesComentarios
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents GroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents CommentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents NewLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents InsertLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteLineButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UtilitiesButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CopyAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyGroupsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyCommentsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As Label
    Friend WithEvents CopyAllCommentsMenuItem As ToolStripMenuItem
    Friend WithEvents SortCommentsMenuItem As ToolStripMenuItem
End Class
