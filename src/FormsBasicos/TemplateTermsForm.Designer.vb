<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemplateTermsForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Dimension3Grid = New CapaUtil.TellaNoGrid
        Me.Dimension3LinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPlantillas_TyC = New CapaDatos.DsPlantillas_TyC
        Me.Definicion3_Activada = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Definicion3Label = New System.Windows.Forms.Label
        Me.Nombre_Definicion3 = New CapaUtil.TellaNoEditorTexto
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Dimension2Grid = New CapaUtil.TellaNoGrid
        Me.Dimension2LinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Definicion2_Activada = New CapaUtil.TellaNoEditorCheck
        Me.Nombre_Definicion2Label = New System.Windows.Forms.Label
        Me.Nombre_Definicion2 = New CapaUtil.TellaNoEditorTexto
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Definicion1_Activada = New CapaUtil.TellaNoEditorCheck
        Me.GridPlantilla_TyC_Lineas_Dimension1 = New CapaUtil.TellaNoGrid
        Me.Dimension1LinesSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Nombre_Definicion1 = New CapaUtil.TellaNoEditorTexto
        Me.Nombre_Definicion1Label = New System.Windows.Forms.Label
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Dimension3Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension3LinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPlantillas_TyC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Definicion3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Dimension2Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension2LinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Definicion2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridPlantilla_TyC_Lineas_Dimension1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimension1LinesSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre_Definicion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(773, 643)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(743, 488)
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Dimension3Grid)
        Me.GroupBox3.Controls.Add(Me.Definicion3_Activada)
        Me.GroupBox3.Controls.Add(Me.Nombre_Definicion3Label)
        Me.GroupBox3.Controls.Add(Me.Nombre_Definicion3)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox3.Location = New System.Drawing.Point(503, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 452)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3ª Definición"
        '
        'Dimension3Grid
        '
        Me.Dimension3Grid.ArribaAbajo = False
        Me.Dimension3Grid.AsignarLayoutEdicion = True
        Me.Dimension3Grid.AsignarLayoutLectura = False
        Me.Dimension3Grid.BloquearEdicion = False
        Me.Dimension3Grid.DataSource = Me.Dimension3LinesSource
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension3Grid.DisplayLayout.Appearance = Appearance20
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.Dimension3Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Dimension3Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Dimension3Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance3.ForeColor = System.Drawing.Color.Black
        Me.Dimension3Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Dimension3Grid.DisplayLayout.Override.FixedRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Dimension3Grid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Dimension3Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension3Grid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension3Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance11
        Me.Dimension3Grid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.Dimension3Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Dimension3Grid.Location = New System.Drawing.Point(21, 96)
        Me.Dimension3Grid.Name = "GridPlantilla_TyC_Lineas_Dimension3"
        Me.Dimension3Grid.Size = New System.Drawing.Size(176, 341)
        Me.Dimension3Grid.TabIndex = 26
        '
        'Dimension3LinesSource
        '
        Me.Dimension3LinesSource.DataMember = "FK_Plantilla_TyC_Lineas_Dimension3_Plantilla_TyC_Cabecera"
        Me.Dimension3LinesSource.DataSource = Me.HeaderSource
        '
        'HeaderSource
        '
        Me.HeaderSource.DataMember = "Plantilla_TyC_Cabecera"
        Me.HeaderSource.DataSource = Me.DsPlantillas_TyC
        '
        'DsPlantillas_TyC
        '
        Me.DsPlantillas_TyC.DataSetName = "DsPlantillas_TyC"
        Me.DsPlantillas_TyC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Definicion3_Activada
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.Definicion3_Activada.Appearance = Appearance12
        Me.Definicion3_Activada.BackColor = System.Drawing.Color.Transparent
        Me.Definicion3_Activada.BitAsociado = 0
        Me.Definicion3_Activada.BloquearEdicion = False
        Me.Definicion3_Activada.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Definicion3_Activada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderSource, "Definicion3_Activada", True))
        Me.Definicion3_Activada.Location = New System.Drawing.Point(22, 30)
        Me.Definicion3_Activada.Name = "Definicion3_Activada"
        Me.Definicion3_Activada.Size = New System.Drawing.Size(107, 20)
        Me.Definicion3_Activada.TabIndex = 26
        Me.Definicion3_Activada.Text = "Activar"
        '
        'Nombre_Definicion3Label
        '
        Me.Nombre_Definicion3Label.AutoSize = True
        Me.Nombre_Definicion3Label.BackColor = System.Drawing.Color.White
        Me.Nombre_Definicion3Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_Definicion3Label.ForeColor = System.Drawing.Color.Black
        Me.Nombre_Definicion3Label.Location = New System.Drawing.Point(19, 59)
        Me.Nombre_Definicion3Label.Name = "Nombre_Definicion3Label"
        Me.Nombre_Definicion3Label.Size = New System.Drawing.Size(52, 15)
        Me.Nombre_Definicion3Label.TabIndex = 24
        Me.Nombre_Definicion3Label.Text = "Nombre"
        '
        'Nombre_Definicion3
        '
        Me.Nombre_Definicion3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderSource, "Nombre_Definicion3", True))
        Me.Nombre_Definicion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Definicion3.Location = New System.Drawing.Point(77, 56)
        Me.Nombre_Definicion3.Name = "Nombre_Definicion3"
        Me.Nombre_Definicion3.Size = New System.Drawing.Size(120, 21)
        Me.Nombre_Definicion3.TabIndex = 25
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Dimension2Grid)
        Me.GroupBox2.Controls.Add(Me.Definicion2_Activada)
        Me.GroupBox2.Controls.Add(Me.Nombre_Definicion2Label)
        Me.GroupBox2.Controls.Add(Me.Nombre_Definicion2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox2.Location = New System.Drawing.Point(266, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 452)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2ª Definición"
        '
        'Dimension2Grid
        '
        Me.Dimension2Grid.ArribaAbajo = False
        Me.Dimension2Grid.AsignarLayoutEdicion = True
        Me.Dimension2Grid.AsignarLayoutLectura = False
        Me.Dimension2Grid.BloquearEdicion = False
        Me.Dimension2Grid.DataSource = Me.Dimension2LinesSource
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension2Grid.DisplayLayout.Appearance = Appearance13
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.Dimension2Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Dimension2Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Dimension2Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance26.ForeColor = System.Drawing.Color.Black
        Me.Dimension2Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Dimension2Grid.DisplayLayout.Override.FixedRowAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Dimension2Grid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Dimension2Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension2Grid.DisplayLayout.Override.RowAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Dimension2Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance31
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance35
        Me.Dimension2Grid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.Dimension2Grid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Dimension2Grid.Location = New System.Drawing.Point(21, 96)
        Me.Dimension2Grid.Name = "GridPlantilla_TyC_Lineas_Dimension2"
        Me.Dimension2Grid.Size = New System.Drawing.Size(176, 341)
        Me.Dimension2Grid.TabIndex = 21
        '
        'Dimension2LinesSource
        '
        Me.Dimension2LinesSource.DataMember = "FK_Plantilla_TyC_Lineas_Dimension2_Plantilla_TyC_Cabecera"
        Me.Dimension2LinesSource.DataSource = Me.HeaderSource
        '
        'Definicion2_Activada
        '
        Appearance32.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance32.ForeColor = System.Drawing.Color.Black
        Me.Definicion2_Activada.Appearance = Appearance32
        Me.Definicion2_Activada.BackColor = System.Drawing.Color.Transparent
        Me.Definicion2_Activada.BitAsociado = 0
        Me.Definicion2_Activada.BloquearEdicion = False
        Me.Definicion2_Activada.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Definicion2_Activada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderSource, "Definicion2_Activada", True))
        Me.Definicion2_Activada.Location = New System.Drawing.Point(22, 30)
        Me.Definicion2_Activada.Name = "Definicion2_Activada"
        Me.Definicion2_Activada.Size = New System.Drawing.Size(107, 20)
        Me.Definicion2_Activada.TabIndex = 21
        Me.Definicion2_Activada.Text = "Activar"
        '
        'Nombre_Definicion2Label
        '
        Me.Nombre_Definicion2Label.AutoSize = True
        Me.Nombre_Definicion2Label.BackColor = System.Drawing.Color.White
        Me.Nombre_Definicion2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_Definicion2Label.ForeColor = System.Drawing.Color.Black
        Me.Nombre_Definicion2Label.Location = New System.Drawing.Point(19, 59)
        Me.Nombre_Definicion2Label.Name = "Nombre_Definicion2Label"
        Me.Nombre_Definicion2Label.Size = New System.Drawing.Size(52, 15)
        Me.Nombre_Definicion2Label.TabIndex = 19
        Me.Nombre_Definicion2Label.Text = "Nombre"
        '
        'Nombre_Definicion2
        '
        Me.Nombre_Definicion2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderSource, "Nombre_Definicion2", True))
        Me.Nombre_Definicion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Definicion2.Location = New System.Drawing.Point(77, 56)
        Me.Nombre_Definicion2.Name = "Nombre_Definicion2"
        Me.Nombre_Definicion2.Size = New System.Drawing.Size(120, 21)
        Me.Nombre_Definicion2.TabIndex = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Definicion1_Activada)
        Me.GroupBox1.Controls.Add(Me.GridPlantilla_TyC_Lineas_Dimension1)
        Me.GroupBox1.Controls.Add(Me.Nombre_Definicion1)
        Me.GroupBox1.Controls.Add(Me.Nombre_Definicion1Label)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(27, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 452)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1ª Definición"
        '
        'Definicion1_Activada
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.Definicion1_Activada.Appearance = Appearance14
        Me.Definicion1_Activada.BackColor = System.Drawing.Color.Transparent
        Me.Definicion1_Activada.BitAsociado = 0
        Me.Definicion1_Activada.BloquearEdicion = False
        Me.Definicion1_Activada.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Definicion1_Activada.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderSource, "Definicion1_Activada", True))
        Me.Definicion1_Activada.Location = New System.Drawing.Point(22, 30)
        Me.Definicion1_Activada.Name = "Definicion1_Activada"
        Me.Definicion1_Activada.Size = New System.Drawing.Size(107, 20)
        Me.Definicion1_Activada.TabIndex = 7
        Me.Definicion1_Activada.Text = "Activar"
        '
        'GridPlantilla_TyC_Lineas_Dimension1
        '
        Me.GridPlantilla_TyC_Lineas_Dimension1.ArribaAbajo = False
        Me.GridPlantilla_TyC_Lineas_Dimension1.AsignarLayoutEdicion = True
        Me.GridPlantilla_TyC_Lineas_Dimension1.AsignarLayoutLectura = False
        Me.GridPlantilla_TyC_Lineas_Dimension1.BloquearEdicion = False
        Me.GridPlantilla_TyC_Lineas_Dimension1.DataSource = Me.Dimension1LinesSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.MaxColScrollRegions = 1
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance15.ForeColor = System.Drawing.Color.Black
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.ActiveRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.FixedRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.HeaderAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.RowAlternateAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.RowAppearance = Appearance19
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance2
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance23
        Me.GridPlantilla_TyC_Lineas_Dimension1.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridPlantilla_TyC_Lineas_Dimension1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridPlantilla_TyC_Lineas_Dimension1.Location = New System.Drawing.Point(21, 96)
        Me.GridPlantilla_TyC_Lineas_Dimension1.Name = "GridPlantilla_TyC_Lineas_Dimension1"
        Me.GridPlantilla_TyC_Lineas_Dimension1.Size = New System.Drawing.Size(176, 341)
        Me.GridPlantilla_TyC_Lineas_Dimension1.TabIndex = 8
        '
        'Dimension1LinesSource
        '
        Me.Dimension1LinesSource.DataMember = "FK_Plantilla_TyC_Lineas_Dimension1_Plantilla_TyC_Cabecera"
        Me.Dimension1LinesSource.DataSource = Me.HeaderSource
        '
        'Nombre_Definicion1
        '
        Me.Nombre_Definicion1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderSource, "Nombre_Definicion1", True))
        Me.Nombre_Definicion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Nombre_Definicion1.Location = New System.Drawing.Point(77, 56)
        Me.Nombre_Definicion1.Name = "Nombre_Definicion1"
        Me.Nombre_Definicion1.Size = New System.Drawing.Size(120, 21)
        Me.Nombre_Definicion1.TabIndex = 5
        '
        'Nombre_Definicion1Label
        '
        Me.Nombre_Definicion1Label.AutoSize = True
        Me.Nombre_Definicion1Label.BackColor = System.Drawing.Color.White
        Me.Nombre_Definicion1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre_Definicion1Label.ForeColor = System.Drawing.Color.Black
        Me.Nombre_Definicion1Label.Location = New System.Drawing.Point(19, 59)
        Me.Nombre_Definicion1Label.Name = "Nombre_Definicion1Label"
        Me.Nombre_Definicion1Label.Size = New System.Drawing.Size(52, 15)
        Me.Nombre_Definicion1Label.TabIndex = 4
        Me.Nombre_Definicion1Label.Text = "Nombre"
        '
        'MainTabs
        '
        Appearance36.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance36
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance37.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance37.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance37
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance25
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(12, 117)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(747, 514)
        Me.MainTabs.TabIndex = 30
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(743, 488)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(83, 19)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(72, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(314, 18)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(399, 22)
        Me.Descripcion.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Location = New System.Drawing.Point(12, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(747, 61)
        Me.Panel1.TabIndex = 32
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(233, 20)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 85
        Me.LblDescripcion.Text = "Descripción"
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(161, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 84
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(31, 22)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 82
        Me.LblCodigo.Text = "Código"
        '
        'TemplateTermsForm
        '
        Me.ClientSize = New System.Drawing.Size(773, 643)
        Me.Name = "FormPlantillas_TyC"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Dimension3Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension3LinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPlantillas_TyC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Definicion3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Dimension2Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension2LinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Definicion2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GridPlantilla_TyC_Lineas_Dimension1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimension1LinesSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre_Definicion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GridPlantilla_TyC_Lineas_Dimension1 As CapaUtil.TellaNoGrid
    Friend WithEvents Dimension1LinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeaderSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPlantillas_TyC As CapaDatos.DsPlantillas_TyC
    Friend WithEvents Definicion1_Activada As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Nombre_Definicion1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Definicion2_Activada As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Nombre_Definicion2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Definicion3_Activada As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Nombre_Definicion3 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Dimension3Grid As CapaUtil.TellaNoGrid
    Friend WithEvents Dimension3LinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dimension2Grid As CapaUtil.TellaNoGrid
    Friend WithEvents Dimension2LinesSource As System.Windows.Forms.BindingSource
    Friend WithEvents Nombre_Definicion3Label As System.Windows.Forms.Label
    Friend WithEvents Nombre_Definicion2Label As System.Windows.Forms.Label
    Friend WithEvents Nombre_Definicion1Label As System.Windows.Forms.Label
End Class
