<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ArticleForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.zbusca_codigo = New CapaUtil.TellaNoBotonBuscador
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.gp_param = New System.Windows.Forms.GroupBox
        Me.OptionsGroup = New System.Windows.Forms.GroupBox
        Me.ListGrid1 = New CapaUtil.TellaNoGrid
        Me.txt_Prefijo = New CapaUtil.TellaNoEditorTexto
        Me.DataSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DsConfigExport = New CapaDatos.DsConfigExport
        Me.txt_Term_fin = New CapaUtil.TellaNoEditorNumerico
        Me.NumericEditor1 = New CapaUtil.TellaNoEditorNumerico
        Me.txt_Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.NumericEditor2 = New CapaUtil.TellaNoEditorNumerico
        Me.ListGrid2 = New CapaUtil.TellaNoGrid
        Me.ListGrid3 = New CapaUtil.TellaNoGrid
        Me.ListGrid4 = New CapaUtil.TellaNoGrid
        Me.ListGrid5 = New CapaUtil.TellaNoGrid
        Me.ListGrid6 = New CapaUtil.TellaNoGrid
        Me.ListGrid7 = New CapaUtil.TellaNoGrid
        Me.ListGrid8 = New CapaUtil.TellaNoGrid
        Me.ListGrid9 = New CapaUtil.TellaNoGrid
        Me.ListGrid10 = New CapaUtil.TellaNoGrid
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.opt_tipo = New CapaUtil.TellaNoEditorOption
        Me.gp_ficheros = New System.Windows.Forms.GroupBox
        Me.chk_CA = New System.Windows.Forms.CheckBox
        Me.chk_SUBF = New System.Windows.Forms.CheckBox
        Me.chk_FAM = New System.Windows.Forms.CheckBox
        Me.chk_DEP = New System.Windows.Forms.CheckBox
        Me.chk_PROV = New System.Windows.Forms.CheckBox
        Me.chk_FAC = New System.Windows.Forms.CheckBox
        Me.ExtraCheckBox1 = New System.Windows.Forms.CheckBox
        Me.chk_Articulos = New System.Windows.Forms.CheckBox
        Me.chk_CLIENTESSDO = New System.Windows.Forms.CheckBox
        Me.ExtraCheckBox2 = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.TabPage13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl17 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ListGrid11 = New CapaUtil.TellaNoGrid
        Me.ListGrid12 = New CapaUtil.TellaNoGrid
        Me.ListGrid13 = New CapaUtil.TellaNoGrid
        Me.ListGrid14 = New CapaUtil.TellaNoGrid
        Me.ListGrid15 = New CapaUtil.TellaNoGrid
        Me.ListGrid16 = New CapaUtil.TellaNoGrid
        Me.ListGrid17 = New CapaUtil.TellaNoGrid
        Me.ListGrid18 = New CapaUtil.TellaNoGrid
        Me.ListGrid19 = New CapaUtil.TellaNoGrid
        Me.ListGrid20 = New CapaUtil.TellaNoGrid
        Me.ListGrid21 = New CapaUtil.TellaNoGrid
        Me.chk_AL = New System.Windows.Forms.CheckBox
        Me.ExtraCheckBox3 = New System.Windows.Forms.CheckBox
        Me.chk_FA = New System.Windows.Forms.CheckBox
        Me.chk_TM = New System.Windows.Forms.CheckBox
        Me.chk_TB = New System.Windows.Forms.CheckBox
        Me.TabPage14 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ListGrid22 = New CapaUtil.TellaNoGrid
        Me.chk_puntos = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.StatusLabel1 = New System.Windows.Forms.Label
        Me.StatusLabel2 = New System.Windows.Forms.Label
        Me.StatusLabel3 = New System.Windows.Forms.Label
        Me.StatusLabel4 = New System.Windows.Forms.Label
        Me.StatusLabel5 = New System.Windows.Forms.Label
        Me.StatusLabel6 = New System.Windows.Forms.Label
        Me.StatusLabel7 = New System.Windows.Forms.Label
        Me.StatusLabel8 = New System.Windows.Forms.Label
        Me.StatusLabel9 = New System.Windows.Forms.Label
        Me.StatusLabel10 = New System.Windows.Forms.Label
        Me.StatusLabel11 = New System.Windows.Forms.Label
        Me.StatusLabel12 = New System.Windows.Forms.Label
        Me.StatusLabel13 = New System.Windows.Forms.Label
        Me.StatusLabel14 = New System.Windows.Forms.Label
        Me.InfoLabel01 = New System.Windows.Forms.Label
        Me.InfoLabel02 = New System.Windows.Forms.Label
        Me.InfoLabel03 = New System.Windows.Forms.Label
        Me.InfoLabel04 = New System.Windows.Forms.Label
        Me.InfoLabel05 = New System.Windows.Forms.Label
        Me.InfoLabel06 = New System.Windows.Forms.Label
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.DescripcionLabel = New System.Windows.Forms.Label
        Me.InfoLabel07 = New System.Windows.Forms.Label
        Me.InfoLabel08 = New System.Windows.Forms.Label
        Me.DetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextEditor01 = New CapaUtil.TellaNoEditorTexto
        Me.SearchButton01 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton02 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton03 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton04 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton05 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton06 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton07 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton08 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton09 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton10 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton11 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton12 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton13 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton14 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton15 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton16 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton17 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton18 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton19 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton20 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton21 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton22 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton23 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton24 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton25 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton26 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton27 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton28 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton29 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton30 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton31 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton32 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton33 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton34 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton35 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton36 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton37 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton38 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton39 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton40 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton41 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton42 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton43 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton44 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton45 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton46 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton47 = New CapaUtil.TellaNoBotonBuscador
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox
        Me.MainTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SearchButton48 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton49 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton50 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton51 = New CapaUtil.TellaNoBotonBuscador
        Me.Grid01 = New CapaUtil.TellaNoGrid
        Me.InfoLabel09 = New System.Windows.Forms.Label
        Me.Grid02 = New CapaUtil.TellaNoGrid
        Me.InfoLabel10 = New System.Windows.Forms.Label
        Me.TextEditor02 = New CapaUtil.TellaNoEditorTexto
        Me.MainToolStrip = New CapaUtil.TellaNoToolStrip
        Me.ToolbarButton01 = New System.Windows.Forms.ToolStripButton
        Me.chk_FACV = New System.Windows.Forms.CheckBox
        Me.SecondaryTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Grid03 = New CapaUtil.TellaNoGrid
        Me.InfoLabel11 = New System.Windows.Forms.Label
        Me.SearchButton52 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton53 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton54 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton55 = New CapaUtil.TellaNoBotonBuscador
        Me.Grid04 = New CapaUtil.TellaNoGrid
        Me.InfoLabel12 = New System.Windows.Forms.Label
        Me.Grid05 = New CapaUtil.TellaNoGrid
        Me.InfoLabel13 = New System.Windows.Forms.Label
        Me.SearchButton56 = New CapaUtil.TellaNoBotonBuscador
        Me.SearchButton57 = New CapaUtil.TellaNoBotonBuscador
        Me.IncluirSerieCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBoxStock = New System.Windows.Forms.GroupBox
        Me.GroupBoxDocsGestion = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Grid1 = New CapaUtil.TellaNoGrid
        Me.Caption1 = New System.Windows.Forms.Label
        Me.Grid2 = New CapaUtil.TellaNoGrid
        Me.Caption2 = New System.Windows.Forms.Label
        Me.Grid3 = New CapaUtil.TellaNoGrid
        Me.Caption3 = New System.Windows.Forms.Label
        Me.Grid4 = New CapaUtil.TellaNoGrid
        Me.Caption4 = New System.Windows.Forms.Label
        Me.Grid5 = New CapaUtil.TellaNoGrid
        Me.Caption5 = New System.Windows.Forms.Label
        Me.OptionalCheck = New System.Windows.Forms.CheckBox
        Me.TabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Search1 = New CapaUtil.TellaNoBotonBuscador
        Me.Search2 = New CapaUtil.TellaNoBotonBuscador
        Me.Grid6 = New CapaUtil.TellaNoGrid
        Me.Caption6 = New System.Windows.Forms.Label
        Me.Search3 = New CapaUtil.TellaNoBotonBuscador
        Me.Search4 = New CapaUtil.TellaNoBotonBuscador
        Me.Grid7 = New CapaUtil.TellaNoGrid
        Me.Caption7 = New System.Windows.Forms.Label
        Me.SubLineas_Documentos = New System.Windows.Forms.CheckBox
        Me.Grid8 = New CapaUtil.TellaNoGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.Search5 = New CapaUtil.TellaNoBotonBuscador
        Me.Search6 = New CapaUtil.TellaNoBotonBuscador
        Me.UltraTabSharedControlsPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.gp_param.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.gp_ficheros.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.UltraTabPageControl17.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.DetailsGroupBox.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.SecondaryTabPage.SuspendLayout()
        Me.GroupBoxStock.SuspendLayout()
        Me.GroupBoxDocsGestion.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage.SuspendLayout()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfigExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListGrid22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Controls.Add(Me.TabPage1)
        Me.MainTabControl.Controls.Add(Me.TabPage2)
        Me.MainTabControl.Controls.Add(Me.TabPage3)
        Me.MainTabControl.Controls.Add(Me.TabPage4)
        Me.MainTabControl.Controls.Add(Me.TabPage5)
        Me.MainTabControl.Controls.Add(Me.TabPage6)
        Me.MainTabControl.Controls.Add(Me.TabPage7)
        Me.MainTabControl.Controls.Add(Me.TabPage8)
        Me.MainTabControl.Controls.Add(Me.TabPage9)
        Me.MainTabControl.Controls.Add(Me.TabPage10)
        Me.MainTabControl.Controls.Add(Me.TabPage11)
        Me.MainTabControl.Controls.Add(Me.TabPage12)
        Me.MainTabControl.Controls.Add(Me.TabPage13)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl17)
        Me.MainTabControl.Controls.Add(Me.TabPage14)
        Me.MainTabControl.Controls.Add(Me.MainTabPage)
        Me.MainTabControl.Controls.Add(Me.SecondaryTabPage)
        Me.MainTabControl.Controls.Add(Me.TabPage)
        Me.MainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(920, 640)
        Me.MainTabControl.TabIndex = 0
        UltraTab1.Key = "GENERAL"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "GENERAL"
        UltraTab2.Key = "TB"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "TB"
        UltraTab3.Key = "TM"
        UltraTab3.TabPage = Me.TabPage1
        UltraTab3.Text = "TM"
        UltraTab4.Key = "FRA"
        UltraTab4.TabPage = Me.TabPage2
        UltraTab4.Text = "FRA"
        UltraTab5.Key = "FR"
        UltraTab5.TabPage = Me.TabPage3
        UltraTab5.Text = "FR"
        UltraTab6.Key = "AL"
        UltraTab6.TabPage = Me.TabPage4
        UltraTab6.Text = "AL"
        UltraTab7.Key = "DEP"
        UltraTab7.TabPage = Me.TabPage5
        UltraTab7.Text = "DEP"
        UltraTab8.Key = "ART"
        UltraTab8.TabPage = Me.TabPage6
        UltraTab8.Text = "ART"
        UltraTab9.Key = "CALT"
        UltraTab9.TabPage = Me.TabPage7
        UltraTab9.Text = "CALT"
        UltraTab10.Key = "CLI"
        UltraTab10.TabPage = Me.TabPage8
        UltraTab10.Text = "CLI"
        UltraTab11.Key = "CLISDO"
        UltraTab11.TabPage = Me.TabPage9
        UltraTab11.Text = "CLISDO"
        UltraTab12.Key = "PUNTOS"
        UltraTab12.TabPage = Me.TabPage10
        UltraTab12.Text = "PUNTOS"
        UltraTab13.Key = "FAMILIAS"
        UltraTab13.TabPage = Me.TabPage11
        UltraTab13.Text = "FAMILIAS"
        UltraTab14.Key = "SUBFAMILIAS"
        UltraTab14.TabPage = Me.TabPage12
        UltraTab14.Text = "SUBFAMILIAS"
        UltraTab15.Key = "PROVEEDORES"
        UltraTab15.TabPage = Me.TabPage13
        UltraTab15.Text = "PROVEEDORES"
        UltraTab16.Key = "ALC"
        UltraTab16.TabPage = Me.UltraTabPageControl17
        UltraTab16.Text = "ALC"
        UltraTab17.Key = "FAC"
        UltraTab17.TabPage = Me.TabPage14
        UltraTab17.Text = "FAC"
        UltraTab18.Key = "ALV"
        UltraTab18.TabPage = Me.MainTabPage
        UltraTab18.Text = "ALV"
        UltraTab19.Key = "FRV"
        UltraTab19.TabPage = Me.SecondaryTabPage
        UltraTab19.Text = "FRV"
        UltraTab20.Key = "TabPage"
        UltraTab20.TabPage = Me.TabPage
        UltraTab20.Text = "TabPage"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9, UltraTab10, UltraTab11, UltraTab12, UltraTab13, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab19, UltraTab20})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(916, 614)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.AutoScroll = True
        Me.UltraTabPageControl1.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl1.Controls.Add(Me.gp_param)
        Me.UltraTabPageControl1.Controls.Add(Me.OptionsGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.gp_ficheros)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.StatusLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel01)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel02)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel03)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel04)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel05)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel06)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel07)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel08)
        Me.UltraTabPageControl1.Controls.Add(Me.DetailsGroupBox)
        Me.UltraTabPageControl1.Controls.Add(Me.Label5)
        Me.UltraTabPageControl1.Controls.Add(Me.TextEditor01)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel09)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.TextEditor02)
        Me.UltraTabPageControl1.Controls.Add(Me.MainToolStrip)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.InfoLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxStock)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBoxDocsGestion)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption1)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption2)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption3)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption4)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption5)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption6)
        Me.UltraTabPageControl1.Controls.Add(Me.Caption7)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(916, 614)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.AutoScroll = True
        Me.UltraTabPageControl2.Controls.Add(Me.ListGrid1)
        Me.UltraTabPageControl2.Controls.Add(Me.ListGrid20)
        Me.UltraTabPageControl2.Controls.Add(Me.SearchButton01)
        Me.UltraTabPageControl2.Controls.Add(Me.SearchButton20)
        Me.UltraTabPageControl2.Controls.Add(Me.SearchButton39)
        Me.UltraTabPageControl2.Controls.Add(Me.Search1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ListGrid2)
        Me.TabPage1.Controls.Add(Me.ListGrid21)
        Me.TabPage1.Controls.Add(Me.SearchButton02)
        Me.TabPage1.Controls.Add(Me.SearchButton21)
        Me.TabPage1.Controls.Add(Me.SearchButton40)
        Me.TabPage1.Controls.Add(Me.Search2)
        Me.TabPage1.Location = New System.Drawing.Point(1, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.ListGrid3)
        Me.TabPage2.Controls.Add(Me.ListGrid22)
        Me.TabPage2.Controls.Add(Me.SearchButton03)
        Me.TabPage2.Controls.Add(Me.SearchButton22)
        Me.TabPage2.Controls.Add(Me.SearchButton41)
        Me.TabPage2.Controls.Add(Me.Search3)
        Me.TabPage2.Location = New System.Drawing.Point(1, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.ListGrid4)
        Me.TabPage3.Controls.Add(Me.SearchButton04)
        Me.TabPage3.Controls.Add(Me.SearchButton23)
        Me.TabPage3.Controls.Add(Me.SearchButton42)
        Me.TabPage3.Controls.Add(Me.Grid01)
        Me.TabPage3.Controls.Add(Me.Search4)
        Me.TabPage3.Location = New System.Drawing.Point(1, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.ListGrid5)
        Me.TabPage4.Controls.Add(Me.SearchButton05)
        Me.TabPage4.Controls.Add(Me.SearchButton24)
        Me.TabPage4.Controls.Add(Me.SearchButton43)
        Me.TabPage4.Controls.Add(Me.Grid02)
        Me.TabPage4.Controls.Add(Me.Search5)
        Me.TabPage4.Location = New System.Drawing.Point(1, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.ListGrid6)
        Me.TabPage5.Controls.Add(Me.SearchButton06)
        Me.TabPage5.Controls.Add(Me.SearchButton25)
        Me.TabPage5.Controls.Add(Me.SearchButton44)
        Me.TabPage5.Controls.Add(Me.Grid03)
        Me.TabPage5.Controls.Add(Me.Search6)
        Me.TabPage5.Location = New System.Drawing.Point(1, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.ListGrid7)
        Me.TabPage6.Controls.Add(Me.SearchButton07)
        Me.TabPage6.Controls.Add(Me.SearchButton26)
        Me.TabPage6.Controls.Add(Me.SearchButton45)
        Me.TabPage6.Controls.Add(Me.Grid04)
        Me.TabPage6.Location = New System.Drawing.Point(1, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.ListGrid8)
        Me.TabPage7.Controls.Add(Me.SearchButton08)
        Me.TabPage7.Controls.Add(Me.SearchButton27)
        Me.TabPage7.Controls.Add(Me.SearchButton46)
        Me.TabPage7.Controls.Add(Me.Grid05)
        Me.TabPage7.Location = New System.Drawing.Point(1, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.ListGrid9)
        Me.TabPage8.Controls.Add(Me.SearchButton09)
        Me.TabPage8.Controls.Add(Me.SearchButton28)
        Me.TabPage8.Controls.Add(Me.SearchButton47)
        Me.TabPage8.Controls.Add(Me.Grid1)
        Me.TabPage8.Location = New System.Drawing.Point(1, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.ListGrid10)
        Me.TabPage9.Controls.Add(Me.SearchButton10)
        Me.TabPage9.Controls.Add(Me.SearchButton29)
        Me.TabPage9.Controls.Add(Me.SearchButton48)
        Me.TabPage9.Controls.Add(Me.Grid2)
        Me.TabPage9.Location = New System.Drawing.Point(1, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Controls.Add(Me.ListGrid11)
        Me.TabPage10.Controls.Add(Me.SearchButton11)
        Me.TabPage10.Controls.Add(Me.SearchButton30)
        Me.TabPage10.Controls.Add(Me.SearchButton49)
        Me.TabPage10.Controls.Add(Me.Grid3)
        Me.TabPage10.Location = New System.Drawing.Point(1, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Controls.Add(Me.ListGrid12)
        Me.TabPage11.Controls.Add(Me.SearchButton12)
        Me.TabPage11.Controls.Add(Me.SearchButton31)
        Me.TabPage11.Controls.Add(Me.SearchButton50)
        Me.TabPage11.Controls.Add(Me.Grid4)
        Me.TabPage11.Location = New System.Drawing.Point(1, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.ListGrid13)
        Me.TabPage12.Controls.Add(Me.SearchButton13)
        Me.TabPage12.Controls.Add(Me.SearchButton32)
        Me.TabPage12.Controls.Add(Me.SearchButton51)
        Me.TabPage12.Controls.Add(Me.Grid5)
        Me.TabPage12.Location = New System.Drawing.Point(1, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.Controls.Add(Me.ListGrid14)
        Me.TabPage13.Controls.Add(Me.SearchButton14)
        Me.TabPage13.Controls.Add(Me.SearchButton33)
        Me.TabPage13.Controls.Add(Me.SearchButton52)
        Me.TabPage13.Controls.Add(Me.Grid6)
        Me.TabPage13.Location = New System.Drawing.Point(1, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(916, 614)
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.AutoScroll = True
        Me.UltraTabPageControl17.Controls.Add(Me.ListGrid15)
        Me.UltraTabPageControl17.Controls.Add(Me.SearchButton15)
        Me.UltraTabPageControl17.Controls.Add(Me.SearchButton34)
        Me.UltraTabPageControl17.Controls.Add(Me.SearchButton53)
        Me.UltraTabPageControl17.Controls.Add(Me.Grid7)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage14
        '
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Controls.Add(Me.ListGrid16)
        Me.TabPage14.Controls.Add(Me.SearchButton16)
        Me.TabPage14.Controls.Add(Me.SearchButton35)
        Me.TabPage14.Controls.Add(Me.SearchButton54)
        Me.TabPage14.Controls.Add(Me.Grid8)
        Me.TabPage14.Location = New System.Drawing.Point(1, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(916, 614)
        '
        'MainTabPage
        '
        Me.MainTabPage.AutoScroll = True
        Me.MainTabPage.Controls.Add(Me.ListGrid17)
        Me.MainTabPage.Controls.Add(Me.SearchButton17)
        Me.MainTabPage.Controls.Add(Me.SearchButton36)
        Me.MainTabPage.Controls.Add(Me.SearchButton55)
        Me.MainTabPage.Location = New System.Drawing.Point(1, 22)
        Me.MainTabPage.Name = "MainTabPage"
        Me.MainTabPage.Size = New System.Drawing.Size(916, 614)
        '
        'SecondaryTabPage
        '
        Me.SecondaryTabPage.AutoScroll = True
        Me.SecondaryTabPage.Controls.Add(Me.ListGrid18)
        Me.SecondaryTabPage.Controls.Add(Me.SearchButton18)
        Me.SecondaryTabPage.Controls.Add(Me.SearchButton37)
        Me.SecondaryTabPage.Controls.Add(Me.SearchButton56)
        Me.SecondaryTabPage.Location = New System.Drawing.Point(1, 22)
        Me.SecondaryTabPage.Name = "SecondaryTabPage"
        Me.SecondaryTabPage.Size = New System.Drawing.Size(916, 614)
        '
        'TabPage
        '
        Me.TabPage.AutoScroll = True
        Me.TabPage.Controls.Add(Me.ListGrid19)
        Me.TabPage.Controls.Add(Me.SearchButton19)
        Me.TabPage.Controls.Add(Me.SearchButton38)
        Me.TabPage.Controls.Add(Me.SearchButton57)
        Me.TabPage.Location = New System.Drawing.Point(1, 22)
        Me.TabPage.Name = "TabPage"
        Me.TabPage.Size = New System.Drawing.Size(916, 614)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.zbusca_codigo)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 220)
        Me.Panel1.TabIndex = 1
        '
        'zbusca_codigo
        '
        Me.zbusca_codigo.Location = New System.Drawing.Point(10, 20)
        Me.zbusca_codigo.Name = "zbusca_codigo"
        Me.zbusca_codigo.Size = New System.Drawing.Size(130, 22)
        Me.zbusca_codigo.TabIndex = 2
        '
        'gp_param
        '
        Me.gp_param.Controls.Add(Me.txt_Prefijo)
        Me.gp_param.Controls.Add(Me.txt_Term_fin)
        Me.gp_param.Controls.Add(Me.NumericEditor1)
        Me.gp_param.Controls.Add(Me.txt_Descripcion)
        Me.gp_param.Controls.Add(Me.NumericEditor2)
        Me.gp_param.Controls.Add(Me.opt_tipo)
        Me.gp_param.Controls.Add(Me.Label23)
        Me.gp_param.Controls.Add(Me.Label22)
        Me.gp_param.Controls.Add(Me.Label21)
        Me.gp_param.Controls.Add(Me.Label10)
        Me.gp_param.Controls.Add(Me.Label7)
        Me.gp_param.Controls.Add(Me.CodigoLabel)
        Me.gp_param.Controls.Add(Me.DescripcionLabel)
        Me.gp_param.Location = New System.Drawing.Point(462, 12)
        Me.gp_param.Name = "gp_param"
        Me.gp_param.Size = New System.Drawing.Size(440, 220)
        Me.gp_param.TabIndex = 3
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 242)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(440, 220)
        Me.OptionsGroup.TabIndex = 4
        '
        'ListGrid1
        '
        Me.ListGrid1.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid1.Name = "ListGrid1"
        Me.ListGrid1.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid1.TabIndex = 5
        '
        'txt_Prefijo
        '
        Me.txt_Prefijo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Prefijo", True))
        Me.txt_Prefijo.Location = New System.Drawing.Point(10, 20)
        Me.txt_Prefijo.Name = "txt_Prefijo"
        Me.txt_Prefijo.Size = New System.Drawing.Size(130, 22)
        Me.txt_Prefijo.TabIndex = 6
        '
        'txt_Term_fin
        '
        Me.txt_Term_fin.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Term_fin", True))
        Me.txt_Term_fin.Location = New System.Drawing.Point(150, 20)
        Me.txt_Term_fin.Name = "txt_Term_fin"
        Me.txt_Term_fin.Size = New System.Drawing.Size(130, 22)
        Me.txt_Term_fin.TabIndex = 7
        '
        'NumericEditor1
        '
        Me.NumericEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Codigo", True))
        Me.NumericEditor1.Location = New System.Drawing.Point(290, 20)
        Me.NumericEditor1.Name = "NumericEditor1"
        Me.NumericEditor1.Size = New System.Drawing.Size(130, 22)
        Me.NumericEditor1.TabIndex = 8
        '
        'txt_Descripcion
        '
        Me.txt_Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Descripcion", True))
        Me.txt_Descripcion.Location = New System.Drawing.Point(10, 48)
        Me.txt_Descripcion.Name = "txt_Descripcion"
        Me.txt_Descripcion.Size = New System.Drawing.Size(130, 22)
        Me.txt_Descripcion.TabIndex = 9
        '
        'NumericEditor2
        '
        Me.NumericEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Term_ini", True))
        Me.NumericEditor2.Location = New System.Drawing.Point(150, 48)
        Me.NumericEditor2.Name = "NumericEditor2"
        Me.NumericEditor2.Size = New System.Drawing.Size(130, 22)
        Me.NumericEditor2.TabIndex = 10
        '
        'ListGrid2
        '
        Me.ListGrid2.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid2.Name = "ListGrid2"
        Me.ListGrid2.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid2.TabIndex = 11
        '
        'ListGrid3
        '
        Me.ListGrid3.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid3.Name = "ListGrid3"
        Me.ListGrid3.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid3.TabIndex = 12
        '
        'ListGrid4
        '
        Me.ListGrid4.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid4.Name = "ListGrid4"
        Me.ListGrid4.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid4.TabIndex = 13
        '
        'ListGrid5
        '
        Me.ListGrid5.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid5.Name = "ListGrid5"
        Me.ListGrid5.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid5.TabIndex = 14
        '
        'ListGrid6
        '
        Me.ListGrid6.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid6.Name = "ListGrid6"
        Me.ListGrid6.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid6.TabIndex = 15
        '
        'ListGrid7
        '
        Me.ListGrid7.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid7.Name = "ListGrid7"
        Me.ListGrid7.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid7.TabIndex = 16
        '
        'ListGrid8
        '
        Me.ListGrid8.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid8.Name = "ListGrid8"
        Me.ListGrid8.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid8.TabIndex = 17
        '
        'ListGrid9
        '
        Me.ListGrid9.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid9.Name = "ListGrid9"
        Me.ListGrid9.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid9.TabIndex = 18
        '
        'ListGrid10
        '
        Me.ListGrid10.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid10.Name = "ListGrid10"
        Me.ListGrid10.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid10.TabIndex = 19
        '
        'opt_tipo
        '
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = ""
        Me.opt_tipo.Items.Add(ValueListItem1)
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = ""
        Me.opt_tipo.Items.Add(ValueListItem2)
        Me.opt_tipo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "TipoExport", True))
        Me.opt_tipo.Location = New System.Drawing.Point(290, 48)
        Me.opt_tipo.Name = "opt_tipo"
        Me.opt_tipo.Size = New System.Drawing.Size(130, 22)
        Me.opt_tipo.TabIndex = 20
        '
        'gp_ficheros
        '
        Me.gp_ficheros.Controls.Add(Me.chk_CA)
        Me.gp_ficheros.Controls.Add(Me.chk_SUBF)
        Me.gp_ficheros.Controls.Add(Me.chk_FAM)
        Me.gp_ficheros.Controls.Add(Me.chk_DEP)
        Me.gp_ficheros.Controls.Add(Me.chk_PROV)
        Me.gp_ficheros.Controls.Add(Me.chk_FAC)
        Me.gp_ficheros.Controls.Add(Me.ExtraCheckBox1)
        Me.gp_ficheros.Controls.Add(Me.chk_Articulos)
        Me.gp_ficheros.Controls.Add(Me.chk_CLIENTESSDO)
        Me.gp_ficheros.Controls.Add(Me.ExtraCheckBox2)
        Me.gp_ficheros.Controls.Add(Me.chk_AL)
        Me.gp_ficheros.Controls.Add(Me.ExtraCheckBox3)
        Me.gp_ficheros.Controls.Add(Me.chk_FA)
        Me.gp_ficheros.Controls.Add(Me.chk_TM)
        Me.gp_ficheros.Controls.Add(Me.chk_TB)
        Me.gp_ficheros.Controls.Add(Me.chk_puntos)
        Me.gp_ficheros.Controls.Add(Me.OptionCheckBox)
        Me.gp_ficheros.Controls.Add(Me.chk_FACV)
        Me.gp_ficheros.Controls.Add(Me.OptionalCheck)
        Me.gp_ficheros.Controls.Add(Me.SubLineas_Documentos)
        Me.gp_ficheros.Location = New System.Drawing.Point(462, 242)
        Me.gp_ficheros.Name = "gp_ficheros"
        Me.gp_ficheros.Size = New System.Drawing.Size(440, 220)
        Me.gp_ficheros.TabIndex = 21
        '
        'chk_CA
        '
        Me.chk_CA.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Codigos_Alternativos", True))
        Me.chk_CA.Location = New System.Drawing.Point(10, 20)
        Me.chk_CA.Name = "chk_CA"
        Me.chk_CA.Size = New System.Drawing.Size(130, 22)
        Me.chk_CA.TabIndex = 22
        '
        'chk_SUBF
        '
        Me.chk_SUBF.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Subfamilias", True))
        Me.chk_SUBF.Location = New System.Drawing.Point(150, 20)
        Me.chk_SUBF.Name = "chk_SUBF"
        Me.chk_SUBF.Size = New System.Drawing.Size(130, 22)
        Me.chk_SUBF.TabIndex = 23
        '
        'chk_FAM
        '
        Me.chk_FAM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Familias", True))
        Me.chk_FAM.Location = New System.Drawing.Point(290, 20)
        Me.chk_FAM.Name = "chk_FAM"
        Me.chk_FAM.Size = New System.Drawing.Size(130, 22)
        Me.chk_FAM.TabIndex = 24
        '
        'chk_DEP
        '
        Me.chk_DEP.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Departamentos", True))
        Me.chk_DEP.Location = New System.Drawing.Point(10, 48)
        Me.chk_DEP.Name = "chk_DEP"
        Me.chk_DEP.Size = New System.Drawing.Size(130, 22)
        Me.chk_DEP.TabIndex = 25
        '
        'chk_PROV
        '
        Me.chk_PROV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Proveedores", True))
        Me.chk_PROV.Location = New System.Drawing.Point(150, 48)
        Me.chk_PROV.Name = "chk_PROV"
        Me.chk_PROV.Size = New System.Drawing.Size(130, 22)
        Me.chk_PROV.TabIndex = 26
        '
        'chk_FAC
        '
        Me.chk_FAC.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Facturas_Compra", True))
        Me.chk_FAC.Location = New System.Drawing.Point(290, 48)
        Me.chk_FAC.Name = "chk_FAC"
        Me.chk_FAC.Size = New System.Drawing.Size(130, 22)
        Me.chk_FAC.TabIndex = 27
        '
        'ExtraCheckBox1
        '
        Me.ExtraCheckBox1.Location = New System.Drawing.Point(10, 76)
        Me.ExtraCheckBox1.Name = "ExtraCheckBox1"
        Me.ExtraCheckBox1.Size = New System.Drawing.Size(130, 22)
        Me.ExtraCheckBox1.TabIndex = 28
        '
        'chk_Articulos
        '
        Me.chk_Articulos.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Articulos", True))
        Me.chk_Articulos.Location = New System.Drawing.Point(150, 76)
        Me.chk_Articulos.Name = "chk_Articulos"
        Me.chk_Articulos.Size = New System.Drawing.Size(130, 22)
        Me.chk_Articulos.TabIndex = 29
        '
        'chk_CLIENTESSDO
        '
        Me.chk_CLIENTESSDO.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "ClientesSDO", True))
        Me.chk_CLIENTESSDO.Location = New System.Drawing.Point(290, 76)
        Me.chk_CLIENTESSDO.Name = "chk_CLIENTESSDO"
        Me.chk_CLIENTESSDO.Size = New System.Drawing.Size(130, 22)
        Me.chk_CLIENTESSDO.TabIndex = 30
        '
        'ExtraCheckBox2
        '
        Me.ExtraCheckBox2.Location = New System.Drawing.Point(10, 104)
        Me.ExtraCheckBox2.Name = "ExtraCheckBox2"
        Me.ExtraCheckBox2.Size = New System.Drawing.Size(130, 22)
        Me.ExtraCheckBox2.TabIndex = 31
        '
        'ListGrid11
        '
        Me.ListGrid11.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid11.Name = "ListGrid11"
        Me.ListGrid11.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid11.TabIndex = 32
        '
        'ListGrid12
        '
        Me.ListGrid12.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid12.Name = "ListGrid12"
        Me.ListGrid12.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid12.TabIndex = 33
        '
        'ListGrid13
        '
        Me.ListGrid13.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid13.Name = "ListGrid13"
        Me.ListGrid13.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid13.TabIndex = 34
        '
        'ListGrid14
        '
        Me.ListGrid14.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid14.Name = "ListGrid14"
        Me.ListGrid14.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid14.TabIndex = 35
        '
        'ListGrid15
        '
        Me.ListGrid15.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid15.Name = "ListGrid15"
        Me.ListGrid15.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid15.TabIndex = 36
        '
        'ListGrid16
        '
        Me.ListGrid16.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid16.Name = "ListGrid16"
        Me.ListGrid16.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid16.TabIndex = 37
        '
        'ListGrid17
        '
        Me.ListGrid17.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid17.Name = "ListGrid17"
        Me.ListGrid17.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid17.TabIndex = 38
        '
        'ListGrid18
        '
        Me.ListGrid18.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid18.Name = "ListGrid18"
        Me.ListGrid18.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid18.TabIndex = 39
        '
        'ListGrid19
        '
        Me.ListGrid19.Location = New System.Drawing.Point(12, 12)
        Me.ListGrid19.Name = "ListGrid19"
        Me.ListGrid19.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid19.TabIndex = 40
        '
        'ListGrid20
        '
        Me.ListGrid20.Location = New System.Drawing.Point(12, 202)
        Me.ListGrid20.Name = "ListGrid20"
        Me.ListGrid20.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid20.TabIndex = 41
        '
        'ListGrid21
        '
        Me.ListGrid21.Location = New System.Drawing.Point(12, 202)
        Me.ListGrid21.Name = "ListGrid21"
        Me.ListGrid21.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid21.TabIndex = 42
        '
        'chk_AL
        '
        Me.chk_AL.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "AL", True))
        Me.chk_AL.Location = New System.Drawing.Point(150, 104)
        Me.chk_AL.Name = "chk_AL"
        Me.chk_AL.Size = New System.Drawing.Size(130, 22)
        Me.chk_AL.TabIndex = 43
        '
        'ExtraCheckBox3
        '
        Me.ExtraCheckBox3.Location = New System.Drawing.Point(290, 104)
        Me.ExtraCheckBox3.Name = "ExtraCheckBox3"
        Me.ExtraCheckBox3.Size = New System.Drawing.Size(130, 22)
        Me.ExtraCheckBox3.TabIndex = 44
        '
        'chk_FA
        '
        Me.chk_FA.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "FA", True))
        Me.chk_FA.Location = New System.Drawing.Point(10, 132)
        Me.chk_FA.Name = "chk_FA"
        Me.chk_FA.Size = New System.Drawing.Size(130, 22)
        Me.chk_FA.TabIndex = 45
        '
        'chk_TM
        '
        Me.chk_TM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "TM", True))
        Me.chk_TM.Location = New System.Drawing.Point(150, 132)
        Me.chk_TM.Name = "chk_TM"
        Me.chk_TM.Size = New System.Drawing.Size(130, 22)
        Me.chk_TM.TabIndex = 46
        '
        'chk_TB
        '
        Me.chk_TB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "TB", True))
        Me.chk_TB.Location = New System.Drawing.Point(290, 132)
        Me.chk_TB.Name = "chk_TB"
        Me.chk_TB.Size = New System.Drawing.Size(130, 22)
        Me.chk_TB.TabIndex = 47
        '
        'ListGrid22
        '
        Me.ListGrid22.Location = New System.Drawing.Point(12, 202)
        Me.ListGrid22.Name = "ListGrid22"
        Me.ListGrid22.Size = New System.Drawing.Size(880, 150)
        Me.ListGrid22.TabIndex = 48
        '
        'chk_puntos
        '
        Me.chk_puntos.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Puntos", True))
        Me.chk_puntos.Location = New System.Drawing.Point(10, 160)
        Me.chk_puntos.Name = "chk_puntos"
        Me.chk_puntos.Size = New System.Drawing.Size(130, 22)
        Me.chk_puntos.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 22)
        Me.Label23.TabIndex = 50
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(150, 76)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 22)
        Me.Label22.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(290, 76)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 22)
        Me.Label21.TabIndex = 52
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 22)
        Me.Label10.TabIndex = 53
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(150, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 22)
        Me.Label7.TabIndex = 54
        '
        'StatusLabel1
        '
        Me.StatusLabel1.Location = New System.Drawing.Point(150, 48)
        Me.StatusLabel1.Name = "StatusLabel1"
        Me.StatusLabel1.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel1.TabIndex = 55
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Location = New System.Drawing.Point(290, 48)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel2.TabIndex = 56
        '
        'StatusLabel3
        '
        Me.StatusLabel3.Location = New System.Drawing.Point(10, 76)
        Me.StatusLabel3.Name = "StatusLabel3"
        Me.StatusLabel3.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel3.TabIndex = 57
        '
        'StatusLabel4
        '
        Me.StatusLabel4.Location = New System.Drawing.Point(150, 76)
        Me.StatusLabel4.Name = "StatusLabel4"
        Me.StatusLabel4.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel4.TabIndex = 58
        '
        'StatusLabel5
        '
        Me.StatusLabel5.Location = New System.Drawing.Point(290, 76)
        Me.StatusLabel5.Name = "StatusLabel5"
        Me.StatusLabel5.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel5.TabIndex = 59
        '
        'StatusLabel6
        '
        Me.StatusLabel6.Location = New System.Drawing.Point(10, 104)
        Me.StatusLabel6.Name = "StatusLabel6"
        Me.StatusLabel6.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel6.TabIndex = 60
        '
        'StatusLabel7
        '
        Me.StatusLabel7.Location = New System.Drawing.Point(150, 104)
        Me.StatusLabel7.Name = "StatusLabel7"
        Me.StatusLabel7.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel7.TabIndex = 61
        '
        'StatusLabel8
        '
        Me.StatusLabel8.Location = New System.Drawing.Point(290, 104)
        Me.StatusLabel8.Name = "StatusLabel8"
        Me.StatusLabel8.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel8.TabIndex = 62
        '
        'StatusLabel9
        '
        Me.StatusLabel9.Location = New System.Drawing.Point(10, 132)
        Me.StatusLabel9.Name = "StatusLabel9"
        Me.StatusLabel9.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel9.TabIndex = 63
        '
        'StatusLabel10
        '
        Me.StatusLabel10.Location = New System.Drawing.Point(150, 132)
        Me.StatusLabel10.Name = "StatusLabel10"
        Me.StatusLabel10.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel10.TabIndex = 64
        '
        'StatusLabel11
        '
        Me.StatusLabel11.Location = New System.Drawing.Point(290, 132)
        Me.StatusLabel11.Name = "StatusLabel11"
        Me.StatusLabel11.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel11.TabIndex = 65
        '
        'StatusLabel12
        '
        Me.StatusLabel12.Location = New System.Drawing.Point(10, 160)
        Me.StatusLabel12.Name = "StatusLabel12"
        Me.StatusLabel12.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel12.TabIndex = 66
        '
        'StatusLabel13
        '
        Me.StatusLabel13.Location = New System.Drawing.Point(150, 160)
        Me.StatusLabel13.Name = "StatusLabel13"
        Me.StatusLabel13.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel13.TabIndex = 67
        '
        'StatusLabel14
        '
        Me.StatusLabel14.Location = New System.Drawing.Point(290, 160)
        Me.StatusLabel14.Name = "StatusLabel14"
        Me.StatusLabel14.Size = New System.Drawing.Size(130, 22)
        Me.StatusLabel14.TabIndex = 68
        '
        'InfoLabel01
        '
        Me.InfoLabel01.Location = New System.Drawing.Point(10, 188)
        Me.InfoLabel01.Name = "InfoLabel01"
        Me.InfoLabel01.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel01.TabIndex = 69
        '
        'InfoLabel02
        '
        Me.InfoLabel02.Location = New System.Drawing.Point(150, 188)
        Me.InfoLabel02.Name = "InfoLabel02"
        Me.InfoLabel02.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel02.TabIndex = 70
        '
        'InfoLabel03
        '
        Me.InfoLabel03.Location = New System.Drawing.Point(290, 188)
        Me.InfoLabel03.Name = "InfoLabel03"
        Me.InfoLabel03.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel03.TabIndex = 71
        '
        'InfoLabel04
        '
        Me.InfoLabel04.Location = New System.Drawing.Point(10, 216)
        Me.InfoLabel04.Name = "InfoLabel04"
        Me.InfoLabel04.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel04.TabIndex = 72
        '
        'InfoLabel05
        '
        Me.InfoLabel05.Location = New System.Drawing.Point(150, 216)
        Me.InfoLabel05.Name = "InfoLabel05"
        Me.InfoLabel05.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel05.TabIndex = 73
        '
        'InfoLabel06
        '
        Me.InfoLabel06.Location = New System.Drawing.Point(290, 216)
        Me.InfoLabel06.Name = "InfoLabel06"
        Me.InfoLabel06.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel06.TabIndex = 74
        '
        'CodigoLabel
        '
        Me.CodigoLabel.Location = New System.Drawing.Point(290, 104)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(130, 22)
        Me.CodigoLabel.TabIndex = 75
        '
        'DescripcionLabel
        '
        Me.DescripcionLabel.Location = New System.Drawing.Point(10, 132)
        Me.DescripcionLabel.Name = "DescripcionLabel"
        Me.DescripcionLabel.Size = New System.Drawing.Size(130, 22)
        Me.DescripcionLabel.TabIndex = 76
        '
        'InfoLabel07
        '
        Me.InfoLabel07.Location = New System.Drawing.Point(10, 244)
        Me.InfoLabel07.Name = "InfoLabel07"
        Me.InfoLabel07.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel07.TabIndex = 77
        '
        'InfoLabel08
        '
        Me.InfoLabel08.Location = New System.Drawing.Point(150, 244)
        Me.InfoLabel08.Name = "InfoLabel08"
        Me.InfoLabel08.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel08.TabIndex = 78
        '
        'DetailsGroupBox
        '
        Me.DetailsGroupBox.Location = New System.Drawing.Point(12, 3002)
        Me.DetailsGroupBox.Name = "DetailsGroupBox"
        Me.DetailsGroupBox.Size = New System.Drawing.Size(440, 220)
        Me.DetailsGroupBox.TabIndex = 79
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 22)
        Me.Label5.TabIndex = 80
        '
        'TextEditor01
        '
        Me.TextEditor01.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataSource, "Ruta", True))
        Me.TextEditor01.Location = New System.Drawing.Point(150, 272)
        Me.TextEditor01.Name = "TextEditor01"
        Me.TextEditor01.Size = New System.Drawing.Size(130, 22)
        Me.TextEditor01.TabIndex = 81
        '
        'SearchButton01
        '
        Me.SearchButton01.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton01.Name = "SearchButton01"
        Me.SearchButton01.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton01.TabIndex = 82
        '
        'SearchButton02
        '
        Me.SearchButton02.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton02.Name = "SearchButton02"
        Me.SearchButton02.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton02.TabIndex = 83
        '
        'SearchButton03
        '
        Me.SearchButton03.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton03.Name = "SearchButton03"
        Me.SearchButton03.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton03.TabIndex = 84
        '
        'SearchButton04
        '
        Me.SearchButton04.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton04.Name = "SearchButton04"
        Me.SearchButton04.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton04.TabIndex = 85
        '
        'SearchButton05
        '
        Me.SearchButton05.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton05.Name = "SearchButton05"
        Me.SearchButton05.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton05.TabIndex = 86
        '
        'SearchButton06
        '
        Me.SearchButton06.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton06.Name = "SearchButton06"
        Me.SearchButton06.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton06.TabIndex = 87
        '
        'SearchButton07
        '
        Me.SearchButton07.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton07.Name = "SearchButton07"
        Me.SearchButton07.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton07.TabIndex = 88
        '
        'SearchButton08
        '
        Me.SearchButton08.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton08.Name = "SearchButton08"
        Me.SearchButton08.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton08.TabIndex = 89
        '
        'SearchButton09
        '
        Me.SearchButton09.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton09.Name = "SearchButton09"
        Me.SearchButton09.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton09.TabIndex = 90
        '
        'SearchButton10
        '
        Me.SearchButton10.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton10.Name = "SearchButton10"
        Me.SearchButton10.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton10.TabIndex = 91
        '
        'SearchButton11
        '
        Me.SearchButton11.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton11.Name = "SearchButton11"
        Me.SearchButton11.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton11.TabIndex = 92
        '
        'SearchButton12
        '
        Me.SearchButton12.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton12.Name = "SearchButton12"
        Me.SearchButton12.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton12.TabIndex = 93
        '
        'SearchButton13
        '
        Me.SearchButton13.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton13.Name = "SearchButton13"
        Me.SearchButton13.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton13.TabIndex = 94
        '
        'SearchButton14
        '
        Me.SearchButton14.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton14.Name = "SearchButton14"
        Me.SearchButton14.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton14.TabIndex = 95
        '
        'SearchButton15
        '
        Me.SearchButton15.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton15.Name = "SearchButton15"
        Me.SearchButton15.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton15.TabIndex = 96
        '
        'SearchButton16
        '
        Me.SearchButton16.Location = New System.Drawing.Point(12, 392)
        Me.SearchButton16.Name = "SearchButton16"
        Me.SearchButton16.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton16.TabIndex = 97
        '
        'SearchButton17
        '
        Me.SearchButton17.Location = New System.Drawing.Point(12, 202)
        Me.SearchButton17.Name = "SearchButton17"
        Me.SearchButton17.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton17.TabIndex = 98
        '
        'SearchButton18
        '
        Me.SearchButton18.Location = New System.Drawing.Point(12, 202)
        Me.SearchButton18.Name = "SearchButton18"
        Me.SearchButton18.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton18.TabIndex = 99
        '
        'SearchButton19
        '
        Me.SearchButton19.Location = New System.Drawing.Point(12, 202)
        Me.SearchButton19.Name = "SearchButton19"
        Me.SearchButton19.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton19.TabIndex = 100
        '
        'SearchButton20
        '
        Me.SearchButton20.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton20.Name = "SearchButton20"
        Me.SearchButton20.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton20.TabIndex = 101
        '
        'SearchButton21
        '
        Me.SearchButton21.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton21.Name = "SearchButton21"
        Me.SearchButton21.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton21.TabIndex = 102
        '
        'SearchButton22
        '
        Me.SearchButton22.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton22.Name = "SearchButton22"
        Me.SearchButton22.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton22.TabIndex = 103
        '
        'SearchButton23
        '
        Me.SearchButton23.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton23.Name = "SearchButton23"
        Me.SearchButton23.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton23.TabIndex = 104
        '
        'SearchButton24
        '
        Me.SearchButton24.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton24.Name = "SearchButton24"
        Me.SearchButton24.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton24.TabIndex = 105
        '
        'SearchButton25
        '
        Me.SearchButton25.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton25.Name = "SearchButton25"
        Me.SearchButton25.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton25.TabIndex = 106
        '
        'SearchButton26
        '
        Me.SearchButton26.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton26.Name = "SearchButton26"
        Me.SearchButton26.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton26.TabIndex = 107
        '
        'SearchButton27
        '
        Me.SearchButton27.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton27.Name = "SearchButton27"
        Me.SearchButton27.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton27.TabIndex = 108
        '
        'SearchButton28
        '
        Me.SearchButton28.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton28.Name = "SearchButton28"
        Me.SearchButton28.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton28.TabIndex = 109
        '
        'SearchButton29
        '
        Me.SearchButton29.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton29.Name = "SearchButton29"
        Me.SearchButton29.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton29.TabIndex = 110
        '
        'SearchButton30
        '
        Me.SearchButton30.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton30.Name = "SearchButton30"
        Me.SearchButton30.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton30.TabIndex = 111
        '
        'SearchButton31
        '
        Me.SearchButton31.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton31.Name = "SearchButton31"
        Me.SearchButton31.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton31.TabIndex = 112
        '
        'SearchButton32
        '
        Me.SearchButton32.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton32.Name = "SearchButton32"
        Me.SearchButton32.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton32.TabIndex = 113
        '
        'SearchButton33
        '
        Me.SearchButton33.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton33.Name = "SearchButton33"
        Me.SearchButton33.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton33.TabIndex = 114
        '
        'SearchButton34
        '
        Me.SearchButton34.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton34.Name = "SearchButton34"
        Me.SearchButton34.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton34.TabIndex = 115
        '
        'SearchButton35
        '
        Me.SearchButton35.Location = New System.Drawing.Point(162, 392)
        Me.SearchButton35.Name = "SearchButton35"
        Me.SearchButton35.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton35.TabIndex = 116
        '
        'SearchButton36
        '
        Me.SearchButton36.Location = New System.Drawing.Point(162, 202)
        Me.SearchButton36.Name = "SearchButton36"
        Me.SearchButton36.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton36.TabIndex = 117
        '
        'SearchButton37
        '
        Me.SearchButton37.Location = New System.Drawing.Point(162, 202)
        Me.SearchButton37.Name = "SearchButton37"
        Me.SearchButton37.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton37.TabIndex = 118
        '
        'SearchButton38
        '
        Me.SearchButton38.Location = New System.Drawing.Point(162, 202)
        Me.SearchButton38.Name = "SearchButton38"
        Me.SearchButton38.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton38.TabIndex = 119
        '
        'SearchButton39
        '
        Me.SearchButton39.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton39.Name = "SearchButton39"
        Me.SearchButton39.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton39.TabIndex = 120
        '
        'SearchButton40
        '
        Me.SearchButton40.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton40.Name = "SearchButton40"
        Me.SearchButton40.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton40.TabIndex = 121
        '
        'SearchButton41
        '
        Me.SearchButton41.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton41.Name = "SearchButton41"
        Me.SearchButton41.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton41.TabIndex = 122
        '
        'SearchButton42
        '
        Me.SearchButton42.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton42.Name = "SearchButton42"
        Me.SearchButton42.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton42.TabIndex = 123
        '
        'SearchButton43
        '
        Me.SearchButton43.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton43.Name = "SearchButton43"
        Me.SearchButton43.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton43.TabIndex = 124
        '
        'SearchButton44
        '
        Me.SearchButton44.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton44.Name = "SearchButton44"
        Me.SearchButton44.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton44.TabIndex = 125
        '
        'SearchButton45
        '
        Me.SearchButton45.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton45.Name = "SearchButton45"
        Me.SearchButton45.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton45.TabIndex = 126
        '
        'SearchButton46
        '
        Me.SearchButton46.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton46.Name = "SearchButton46"
        Me.SearchButton46.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton46.TabIndex = 127
        '
        'SearchButton47
        '
        Me.SearchButton47.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton47.Name = "SearchButton47"
        Me.SearchButton47.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton47.TabIndex = 128
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(462, 3232)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(440, 220)
        Me.Panel2.TabIndex = 129
        '
        'OptionCheckBox
        '
        Me.OptionCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Albaranes_Venta", True))
        Me.OptionCheckBox.Location = New System.Drawing.Point(150, 160)
        Me.OptionCheckBox.Name = "OptionCheckBox"
        Me.OptionCheckBox.Size = New System.Drawing.Size(130, 22)
        Me.OptionCheckBox.TabIndex = 130
        '
        'SearchButton48
        '
        Me.SearchButton48.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton48.Name = "SearchButton48"
        Me.SearchButton48.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton48.TabIndex = 131
        '
        'SearchButton49
        '
        Me.SearchButton49.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton49.Name = "SearchButton49"
        Me.SearchButton49.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton49.TabIndex = 132
        '
        'SearchButton50
        '
        Me.SearchButton50.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton50.Name = "SearchButton50"
        Me.SearchButton50.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton50.TabIndex = 133
        '
        'SearchButton51
        '
        Me.SearchButton51.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton51.Name = "SearchButton51"
        Me.SearchButton51.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton51.TabIndex = 134
        '
        'Grid01
        '
        Me.Grid01.Location = New System.Drawing.Point(12, 202)
        Me.Grid01.Name = "Grid01"
        Me.Grid01.Size = New System.Drawing.Size(880, 150)
        Me.Grid01.TabIndex = 135
        '
        'InfoLabel09
        '
        Me.InfoLabel09.Location = New System.Drawing.Point(10, 300)
        Me.InfoLabel09.Name = "InfoLabel09"
        Me.InfoLabel09.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel09.TabIndex = 136
        '
        'Grid02
        '
        Me.Grid02.Location = New System.Drawing.Point(12, 202)
        Me.Grid02.Name = "Grid02"
        Me.Grid02.Size = New System.Drawing.Size(880, 150)
        Me.Grid02.TabIndex = 137
        '
        'InfoLabel10
        '
        Me.InfoLabel10.Location = New System.Drawing.Point(150, 300)
        Me.InfoLabel10.Name = "InfoLabel10"
        Me.InfoLabel10.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel10.TabIndex = 138
        '
        'TextEditor02
        '
        Me.TextEditor02.Location = New System.Drawing.Point(290, 300)
        Me.TextEditor02.Name = "TextEditor02"
        Me.TextEditor02.Size = New System.Drawing.Size(130, 22)
        Me.TextEditor02.TabIndex = 139
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolbarButton01})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.MainToolStrip.Size = New System.Drawing.Size(900, 25)
        Me.MainToolStrip.TabIndex = 140
        '
        'chk_FACV
        '
        Me.chk_FACV.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "Facturas_Venta", True))
        Me.chk_FACV.Location = New System.Drawing.Point(290, 160)
        Me.chk_FACV.Name = "chk_FACV"
        Me.chk_FACV.Size = New System.Drawing.Size(130, 22)
        Me.chk_FACV.TabIndex = 141
        '
        'Grid03
        '
        Me.Grid03.Location = New System.Drawing.Point(12, 202)
        Me.Grid03.Name = "Grid03"
        Me.Grid03.Size = New System.Drawing.Size(880, 150)
        Me.Grid03.TabIndex = 142
        '
        'InfoLabel11
        '
        Me.InfoLabel11.Location = New System.Drawing.Point(150, 328)
        Me.InfoLabel11.Name = "InfoLabel11"
        Me.InfoLabel11.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel11.TabIndex = 143
        '
        'SearchButton52
        '
        Me.SearchButton52.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton52.Name = "SearchButton52"
        Me.SearchButton52.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton52.TabIndex = 144
        '
        'SearchButton53
        '
        Me.SearchButton53.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton53.Name = "SearchButton53"
        Me.SearchButton53.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton53.TabIndex = 145
        '
        'SearchButton54
        '
        Me.SearchButton54.Location = New System.Drawing.Point(312, 392)
        Me.SearchButton54.Name = "SearchButton54"
        Me.SearchButton54.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton54.TabIndex = 146
        '
        'SearchButton55
        '
        Me.SearchButton55.Location = New System.Drawing.Point(312, 202)
        Me.SearchButton55.Name = "SearchButton55"
        Me.SearchButton55.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton55.TabIndex = 147
        '
        'Grid04
        '
        Me.Grid04.Location = New System.Drawing.Point(12, 202)
        Me.Grid04.Name = "Grid04"
        Me.Grid04.Size = New System.Drawing.Size(880, 150)
        Me.Grid04.TabIndex = 148
        '
        'InfoLabel12
        '
        Me.InfoLabel12.Location = New System.Drawing.Point(290, 328)
        Me.InfoLabel12.Name = "InfoLabel12"
        Me.InfoLabel12.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel12.TabIndex = 149
        '
        'Grid05
        '
        Me.Grid05.Location = New System.Drawing.Point(12, 202)
        Me.Grid05.Name = "Grid05"
        Me.Grid05.Size = New System.Drawing.Size(880, 150)
        Me.Grid05.TabIndex = 150
        '
        'InfoLabel13
        '
        Me.InfoLabel13.Location = New System.Drawing.Point(10, 356)
        Me.InfoLabel13.Name = "InfoLabel13"
        Me.InfoLabel13.Size = New System.Drawing.Size(130, 22)
        Me.InfoLabel13.TabIndex = 151
        '
        'SearchButton56
        '
        Me.SearchButton56.Location = New System.Drawing.Point(312, 202)
        Me.SearchButton56.Name = "SearchButton56"
        Me.SearchButton56.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton56.TabIndex = 152
        '
        'SearchButton57
        '
        Me.SearchButton57.Location = New System.Drawing.Point(312, 202)
        Me.SearchButton57.Name = "SearchButton57"
        Me.SearchButton57.Size = New System.Drawing.Size(140, 28)
        Me.SearchButton57.TabIndex = 153
        '
        'IncluirSerieCheckBox
        '
        Me.IncluirSerieCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "IncluirSerie", True))
        Me.IncluirSerieCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.IncluirSerieCheckBox.Name = "IncluirSerieCheckBox"
        Me.IncluirSerieCheckBox.Size = New System.Drawing.Size(130, 22)
        Me.IncluirSerieCheckBox.TabIndex = 154
        '
        'GroupBoxStock
        '
        Me.GroupBoxStock.Controls.Add(Me.IncluirSerieCheckBox)
        Me.GroupBoxStock.Location = New System.Drawing.Point(462, 4152)
        Me.GroupBoxStock.Name = "GroupBoxStock"
        Me.GroupBoxStock.Size = New System.Drawing.Size(440, 220)
        Me.GroupBoxStock.TabIndex = 155
        '
        'GroupBoxDocsGestion
        '
        Me.GroupBoxDocsGestion.Location = New System.Drawing.Point(12, 4382)
        Me.GroupBoxDocsGestion.Name = "GroupBoxDocsGestion"
        Me.GroupBoxDocsGestion.Size = New System.Drawing.Size(440, 220)
        Me.GroupBoxDocsGestion.TabIndex = 156
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(462, 4382)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 220)
        Me.GroupBox1.TabIndex = 157
        '
        'Grid1
        '
        Me.Grid1.Location = New System.Drawing.Point(12, 202)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(880, 150)
        Me.Grid1.TabIndex = 158
        '
        'Caption1
        '
        Me.Caption1.Location = New System.Drawing.Point(150, 384)
        Me.Caption1.Name = "Caption1"
        Me.Caption1.Size = New System.Drawing.Size(130, 22)
        Me.Caption1.TabIndex = 159
        '
        'Grid2
        '
        Me.Grid2.Location = New System.Drawing.Point(12, 202)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(880, 150)
        Me.Grid2.TabIndex = 160
        '
        'Caption2
        '
        Me.Caption2.Location = New System.Drawing.Point(290, 384)
        Me.Caption2.Name = "Caption2"
        Me.Caption2.Size = New System.Drawing.Size(130, 22)
        Me.Caption2.TabIndex = 161
        '
        'Grid3
        '
        Me.Grid3.Location = New System.Drawing.Point(12, 202)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Size = New System.Drawing.Size(880, 150)
        Me.Grid3.TabIndex = 162
        '
        'Caption3
        '
        Me.Caption3.Location = New System.Drawing.Point(10, 412)
        Me.Caption3.Name = "Caption3"
        Me.Caption3.Size = New System.Drawing.Size(130, 22)
        Me.Caption3.TabIndex = 163
        '
        'Grid4
        '
        Me.Grid4.Location = New System.Drawing.Point(12, 202)
        Me.Grid4.Name = "Grid4"
        Me.Grid4.Size = New System.Drawing.Size(880, 150)
        Me.Grid4.TabIndex = 164
        '
        'Caption4
        '
        Me.Caption4.Location = New System.Drawing.Point(150, 412)
        Me.Caption4.Name = "Caption4"
        Me.Caption4.Size = New System.Drawing.Size(130, 22)
        Me.Caption4.TabIndex = 165
        '
        'Grid5
        '
        Me.Grid5.Location = New System.Drawing.Point(12, 202)
        Me.Grid5.Name = "Grid5"
        Me.Grid5.Size = New System.Drawing.Size(880, 150)
        Me.Grid5.TabIndex = 166
        '
        'Caption5
        '
        Me.Caption5.Location = New System.Drawing.Point(290, 412)
        Me.Caption5.Name = "Caption5"
        Me.Caption5.Size = New System.Drawing.Size(130, 22)
        Me.Caption5.TabIndex = 167
        '
        'OptionalCheck
        '
        Me.OptionalCheck.Location = New System.Drawing.Point(10, 188)
        Me.OptionalCheck.Name = "OptionalCheck"
        Me.OptionalCheck.Size = New System.Drawing.Size(130, 22)
        Me.OptionalCheck.TabIndex = 168
        '
        'Search1
        '
        Me.Search1.Location = New System.Drawing.Point(462, 392)
        Me.Search1.Name = "Search1"
        Me.Search1.Size = New System.Drawing.Size(140, 28)
        Me.Search1.TabIndex = 169
        '
        'Search2
        '
        Me.Search2.Location = New System.Drawing.Point(462, 392)
        Me.Search2.Name = "Search2"
        Me.Search2.Size = New System.Drawing.Size(140, 28)
        Me.Search2.TabIndex = 170
        '
        'Grid6
        '
        Me.Grid6.Location = New System.Drawing.Point(12, 202)
        Me.Grid6.Name = "Grid6"
        Me.Grid6.Size = New System.Drawing.Size(880, 150)
        Me.Grid6.TabIndex = 171
        '
        'Caption6
        '
        Me.Caption6.Location = New System.Drawing.Point(10, 440)
        Me.Caption6.Name = "Caption6"
        Me.Caption6.Size = New System.Drawing.Size(130, 22)
        Me.Caption6.TabIndex = 172
        '
        'Search3
        '
        Me.Search3.Location = New System.Drawing.Point(462, 392)
        Me.Search3.Name = "Search3"
        Me.Search3.Size = New System.Drawing.Size(140, 28)
        Me.Search3.TabIndex = 173
        '
        'Search4
        '
        Me.Search4.Location = New System.Drawing.Point(462, 392)
        Me.Search4.Name = "Search4"
        Me.Search4.Size = New System.Drawing.Size(140, 28)
        Me.Search4.TabIndex = 174
        '
        'Grid7
        '
        Me.Grid7.Location = New System.Drawing.Point(12, 202)
        Me.Grid7.Name = "Grid7"
        Me.Grid7.Size = New System.Drawing.Size(880, 150)
        Me.Grid7.TabIndex = 175
        '
        'Caption7
        '
        Me.Caption7.Location = New System.Drawing.Point(150, 440)
        Me.Caption7.Name = "Caption7"
        Me.Caption7.Size = New System.Drawing.Size(130, 22)
        Me.Caption7.TabIndex = 176
        '
        'SubLineas_Documentos
        '
        Me.SubLineas_Documentos.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DataSource, "SubLineas_Documentos", True))
        Me.SubLineas_Documentos.Location = New System.Drawing.Point(150, 188)
        Me.SubLineas_Documentos.Name = "SubLineas_Documentos"
        Me.SubLineas_Documentos.Size = New System.Drawing.Size(130, 22)
        Me.SubLineas_Documentos.TabIndex = 177
        '
        'Grid8
        '
        Me.Grid8.Location = New System.Drawing.Point(12, 202)
        Me.Grid8.Name = "Grid8"
        Me.Grid8.Size = New System.Drawing.Size(880, 150)
        Me.Grid8.TabIndex = 178
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(290, 440)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 22)
        Me.Label1.TabIndex = 179
        '
        'Search5
        '
        Me.Search5.Location = New System.Drawing.Point(462, 392)
        Me.Search5.Name = "Search5"
        Me.Search5.Size = New System.Drawing.Size(140, 28)
        Me.Search5.TabIndex = 180
        '
        'Search6
        '
        Me.Search6.Location = New System.Drawing.Point(462, 392)
        Me.Search6.Name = "Search6"
        Me.Search6.Size = New System.Drawing.Size(140, 28)
        Me.Search6.TabIndex = 181
        '
        'ToolbarButton01
        '
        Me.ToolbarButton01.Name = "ToolbarButton01"
        '
        'DataSource
        '
        Me.DataSource.DataMember = "Config_Export"
        Me.DataSource.DataSource = Me.DsConfigExport
        '
        'DsConfigExport
        '
        Me.DsConfigExport.DataSetName = "DsConfigExport"
        Me.DsConfigExport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArticleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 640)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "ArticleForm"
        Me.UltraTabSharedControlsPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.gp_param.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.gp_ficheros.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.UltraTabPageControl17.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.DetailsGroupBox.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.MainTabPage.ResumeLayout(False)
        Me.SecondaryTabPage.ResumeLayout(False)
        Me.GroupBoxStock.ResumeLayout(False)
        Me.GroupBoxDocsGestion.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage.ResumeLayout(False)
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfigExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListGrid22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


#Region " Variables "

    Private _isLoading As Boolean

    Private _selectorTableOne As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableTwo As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableSix As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableSeven As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableEleven As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorTableTwelve As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFa3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbkv3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAl3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable

    Private _stateFlagOne As Boolean
    Private _stateFlagTwo As Boolean
    Private _stateFlagThree As Boolean
    Private _stateFlagFour As Boolean
    Private _stateFlagFive As Boolean

    Private _selectorAbka As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorClientesSdo As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorArticulos As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbjz1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFac1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorProv As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorDep As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFam As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorSubf As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbpb1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbpb2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorCa As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorPuntos As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbnr1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbnr2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv1 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFacv3 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorFac2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable
    Private _selectorAbjz2 As CapaDatosProcesos.DsTablasAuxiliares.SelectorCamposDataTable

    Private _stateFlagSix As Boolean
    Private _stateFlagSeven As Boolean
    Private _stateFlagEight As Boolean
    Private _stateFlagNine As Boolean
    Private _stateFlagTen As Boolean
    Private _stateFlagEleven As Boolean
    Private _stateFlagTwelve As Boolean
    Private _stateFlagThirteen As Boolean
    Private _stateFlagFourteen As Boolean
    Private _stateFlagFifteen As Boolean
    Private _stateFlagSixteen As Boolean
    Private _stateFlagSeventeen As Boolean
    Private _stateFlagEighteen As Boolean
    Private _stateFlagNineteen As Boolean

#End Region

End Class
