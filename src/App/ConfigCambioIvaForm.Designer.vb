<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConfigCambioIvaForm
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
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PLU")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodDepartamento")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nlinea")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recargo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_IvaNuevo")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IvaNuevo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecargoNuevo")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aumento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Redondear")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PorExceso")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGrid2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ArticulosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ArticulosNButtonLower = New CapaUtil.TellaNoBotonClick()
        Me.ArticulosTButtonLower = New CapaUtil.TellaNoBotonClick()
        Me.ArticulosNButtonUpper = New CapaUtil.TellaNoBotonClick()
        Me.ArticulosTButtonUpper = New CapaUtil.TellaNoBotonClick()
        Me.ArticulosNButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.ArticulosTButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.CombinadosList = New System.Windows.Forms.CheckedListBox()
        Me.ProporcionesList = New System.Windows.Forms.CheckedListBox()
        Me.ArticulosList = New System.Windows.Forms.CheckedListBox()
        Me.PerfilesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.PerfilesNButtonLower = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesTButtonLower = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesNButtonUpper = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesTButtonUpper = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesNButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesTButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.PerfilesCombinadosList = New System.Windows.Forms.CheckedListBox()
        Me.PerfilesProporcionesList = New System.Windows.Forms.CheckedListBox()
        Me.PerfilesList = New System.Windows.Forms.CheckedListBox()
        Me.FastFoodTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.FastFoodNButtonRight = New CapaUtil.TellaNoBotonClick()
        Me.FastFoodTButtonRight = New CapaUtil.TellaNoBotonClick()
        Me.FastFoodNButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.FastFoodTButtonLeft = New CapaUtil.TellaNoBotonClick()
        Me.FastFoodIngredientesList = New System.Windows.Forms.CheckedListBox()
        Me.FastFoodBaseList = New System.Windows.Forms.CheckedListBox()
        Me.MenusTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.MenusNButton = New CapaUtil.TellaNoBotonClick()
        Me.MenusTButton = New CapaUtil.TellaNoBotonClick()
        Me.MenusList = New System.Windows.Forms.CheckedListBox()
        Me.SalonesTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SalonesNButton = New CapaUtil.TellaNoBotonClick()
        Me.SalonesTButton = New CapaUtil.TellaNoBotonClick()
        Me.SalonesList = New System.Windows.Forms.CheckedListBox()
        Me.TarifasTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TarifasList = New System.Windows.Forms.CheckedListBox()
        Me.TratamientosTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TarifasNButton = New CapaUtil.TellaNoBotonClick()
        Me.TarifasTButton = New CapaUtil.TellaNoBotonClick()
        Me.TratamientosList = New System.Windows.Forms.CheckedListBox()
        Me.TyCTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.TyCNButton = New CapaUtil.TellaNoBotonClick()
        Me.TyCTButton = New CapaUtil.TellaNoBotonClick()
        Me.TyCList = New System.Windows.Forms.CheckedListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RedondeoGenLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ArticulosGrid = New CapaUtil.TellaNoGrid()
        Me.ArticulosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCambioIVA = New CapaDatos.DsCambioIVA()
        Me.TodosSegunSeleccion = New CapaUtil.TellaNoEditorOption()
        Me.txt_RedondeoGen = New CapaUtil.TellaNoEditorNumerico()
        Me.txt_AumentoGen = New CapaUtil.TellaNoEditorNumerico()
        Me.PasswordEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ug_CambiosIVA = New CapaUtil.TellaNoGrid()
        Me.LineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.FechaPicker = New CapaUtil.TellaNoEditorFecha()
        Me.PorExcesoCheck = New CapaUtil.TellaNoEditorCheck()
        Me.opt_TipoActualizacion = New CapaUtil.TellaNoEditorOption()
        Me.ActivarCambioIvaCheck = New System.Windows.Forms.CheckBox()
        Me.FechaLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.TellaNoBotonSinFoco3 = New CapaUtil.TellaNoBotonClick()
        Me.PreciosPactadosCheck = New System.Windows.Forms.CheckBox()
        Me.ToggleTButton = New CapaUtil.TellaNoBotonClick()
        Me.BorrarButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AyudaButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.ArticulosDirectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.ArticulosTabPage.SuspendLayout()
        Me.PerfilesTabPage.SuspendLayout()
        Me.FastFoodTabPage.SuspendLayout()
        Me.MenusTabPage.SuspendLayout()
        Me.SalonesTabPage.SuspendLayout()
        Me.TarifasTabPage.SuspendLayout()
        Me.TratamientosTabPage.SuspendLayout()
        Me.TyCTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ArticulosGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCambioIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TodosSegunSeleccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_RedondeoGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_AumentoGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ug_CambiosIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaPicker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_TipoActualizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        CType(Me.ArticulosDirectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.AyudaButton)
        Me.PanelPpal.Controls.Add(Me.Label7)
        Me.PanelPpal.Controls.Add(Me.BorrarButton)
        Me.PanelPpal.Controls.Add(Me.GroupBox2)
        Me.PanelPpal.Size = New System.Drawing.Size(984, 688)
        Me.PanelPpal.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BorrarButton, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Label7, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.AyudaButton, 0)
        '
        'ArticulosTabPage
        '
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosNButtonLower)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosTButtonLower)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosNButtonUpper)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosTButtonUpper)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosNButtonLeft)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosTButtonLeft)
        Me.ArticulosTabPage.Controls.Add(Me.CombinadosList)
        Me.ArticulosTabPage.Controls.Add(Me.ProporcionesList)
        Me.ArticulosTabPage.Controls.Add(Me.ArticulosList)
        Me.ArticulosTabPage.Location = New System.Drawing.Point(1, 23)
        Me.ArticulosTabPage.Name = "UltraTabPageControl5"
        Me.ArticulosTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'ArticulosNButtonLower
        '
        Me.ArticulosNButtonLower.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosNButtonLower.CausesValidation = False
        Me.ArticulosNButtonLower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosNButtonLower.Location = New System.Drawing.Point(330, 234)
        Me.ArticulosNButtonLower.Name = "TellaNoBotonClick7"
        Me.ArticulosNButtonLower.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosNButtonLower.TabIndex = 116
        Me.ArticulosNButtonLower.TabStop = False
        Me.ArticulosNButtonLower.Text = "N"
        Me.ArticulosNButtonLower.UseVisualStyleBackColor = True
        '
        'ArticulosTButtonLower
        '
        Me.ArticulosTButtonLower.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosTButtonLower.CausesValidation = False
        Me.ArticulosTButtonLower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosTButtonLower.Location = New System.Drawing.Point(330, 199)
        Me.ArticulosTButtonLower.Name = "TellaNoBotonClick8"
        Me.ArticulosTButtonLower.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosTButtonLower.TabIndex = 115
        Me.ArticulosTButtonLower.TabStop = False
        Me.ArticulosTButtonLower.Text = "T"
        Me.ArticulosTButtonLower.UseVisualStyleBackColor = True
        '
        'ArticulosNButtonUpper
        '
        Me.ArticulosNButtonUpper.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosNButtonUpper.CausesValidation = False
        Me.ArticulosNButtonUpper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosNButtonUpper.Location = New System.Drawing.Point(330, 118)
        Me.ArticulosNButtonUpper.Name = "TellaNoBotonClick5"
        Me.ArticulosNButtonUpper.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosNButtonUpper.TabIndex = 114
        Me.ArticulosNButtonUpper.TabStop = False
        Me.ArticulosNButtonUpper.Text = "N"
        Me.ArticulosNButtonUpper.UseVisualStyleBackColor = True
        '
        'ArticulosTButtonUpper
        '
        Me.ArticulosTButtonUpper.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosTButtonUpper.CausesValidation = False
        Me.ArticulosTButtonUpper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosTButtonUpper.Location = New System.Drawing.Point(330, 83)
        Me.ArticulosTButtonUpper.Name = "TellaNoBotonClick6"
        Me.ArticulosTButtonUpper.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosTButtonUpper.TabIndex = 113
        Me.ArticulosTButtonUpper.TabStop = False
        Me.ArticulosTButtonUpper.Text = "T"
        Me.ArticulosTButtonUpper.UseVisualStyleBackColor = True
        '
        'ArticulosNButtonLeft
        '
        Me.ArticulosNButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosNButtonLeft.CausesValidation = False
        Me.ArticulosNButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosNButtonLeft.Location = New System.Drawing.Point(85, 154)
        Me.ArticulosNButtonLeft.Name = "TellaNoBotonClick3"
        Me.ArticulosNButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosNButtonLeft.TabIndex = 112
        Me.ArticulosNButtonLeft.TabStop = False
        Me.ArticulosNButtonLeft.Text = "N"
        Me.ArticulosNButtonLeft.UseVisualStyleBackColor = True
        '
        'ArticulosTButtonLeft
        '
        Me.ArticulosTButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.ArticulosTButtonLeft.CausesValidation = False
        Me.ArticulosTButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosTButtonLeft.Location = New System.Drawing.Point(49, 154)
        Me.ArticulosTButtonLeft.Name = "TellaNoBotonClick4"
        Me.ArticulosTButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.ArticulosTButtonLeft.TabIndex = 111
        Me.ArticulosTButtonLeft.TabStop = False
        Me.ArticulosTButtonLeft.Text = "T"
        Me.ArticulosTButtonLeft.UseVisualStyleBackColor = True
        '
        'CombinadosList
        '
        Me.CombinadosList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CombinadosList.CheckOnClick = True
        Me.CombinadosList.ColumnWidth = 300
        Me.CombinadosList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CombinadosList.Location = New System.Drawing.Point(125, 150)
        Me.CombinadosList.Name = "ListaCombinados"
        Me.CombinadosList.Size = New System.Drawing.Size(199, 114)
        Me.CombinadosList.TabIndex = 110
        '
        'ProporcionesList
        '
        Me.ProporcionesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProporcionesList.CheckOnClick = True
        Me.ProporcionesList.ColumnWidth = 300
        Me.ProporcionesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProporcionesList.Location = New System.Drawing.Point(125, 14)
        Me.ProporcionesList.Name = "ListaProporciones"
        Me.ProporcionesList.Size = New System.Drawing.Size(199, 130)
        Me.ProporcionesList.TabIndex = 109
        '
        'ArticulosList
        '
        Me.ArticulosList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ArticulosList.CheckOnClick = True
        Me.ArticulosList.ColumnWidth = 300
        Me.ArticulosList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosList.Location = New System.Drawing.Point(16, 14)
        Me.ArticulosList.Name = "Lista"
        Me.ArticulosList.Size = New System.Drawing.Size(99, 130)
        Me.ArticulosList.TabIndex = 108
        '
        'PerfilesTabPage
        '
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesNButtonLower)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesTButtonLower)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesNButtonUpper)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesTButtonUpper)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesNButtonLeft)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesTButtonLeft)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesCombinadosList)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesProporcionesList)
        Me.PerfilesTabPage.Controls.Add(Me.PerfilesList)
        Me.PerfilesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.PerfilesTabPage.Name = "UltraTabPageControl6"
        Me.PerfilesTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'PerfilesNButtonLower
        '
        Me.PerfilesNButtonLower.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesNButtonLower.CausesValidation = False
        Me.PerfilesNButtonLower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesNButtonLower.Location = New System.Drawing.Point(330, 235)
        Me.PerfilesNButtonLower.Name = "TellaNoBotonClick9"
        Me.PerfilesNButtonLower.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesNButtonLower.TabIndex = 120
        Me.PerfilesNButtonLower.TabStop = False
        Me.PerfilesNButtonLower.Text = "N"
        Me.PerfilesNButtonLower.UseVisualStyleBackColor = True
        '
        'PerfilesTButtonLower
        '
        Me.PerfilesTButtonLower.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesTButtonLower.CausesValidation = False
        Me.PerfilesTButtonLower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesTButtonLower.Location = New System.Drawing.Point(330, 200)
        Me.PerfilesTButtonLower.Name = "TellaNoBotonClick10"
        Me.PerfilesTButtonLower.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesTButtonLower.TabIndex = 119
        Me.PerfilesTButtonLower.TabStop = False
        Me.PerfilesTButtonLower.Text = "T"
        Me.PerfilesTButtonLower.UseVisualStyleBackColor = True
        '
        'PerfilesNButtonUpper
        '
        Me.PerfilesNButtonUpper.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesNButtonUpper.CausesValidation = False
        Me.PerfilesNButtonUpper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesNButtonUpper.Location = New System.Drawing.Point(330, 117)
        Me.PerfilesNButtonUpper.Name = "TellaNoBotonClick11"
        Me.PerfilesNButtonUpper.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesNButtonUpper.TabIndex = 118
        Me.PerfilesNButtonUpper.TabStop = False
        Me.PerfilesNButtonUpper.Text = "N"
        Me.PerfilesNButtonUpper.UseVisualStyleBackColor = True
        '
        'PerfilesTButtonUpper
        '
        Me.PerfilesTButtonUpper.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesTButtonUpper.CausesValidation = False
        Me.PerfilesTButtonUpper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesTButtonUpper.Location = New System.Drawing.Point(330, 82)
        Me.PerfilesTButtonUpper.Name = "TellaNoBotonClick12"
        Me.PerfilesTButtonUpper.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesTButtonUpper.TabIndex = 117
        Me.PerfilesTButtonUpper.TabStop = False
        Me.PerfilesTButtonUpper.Text = "T"
        Me.PerfilesTButtonUpper.UseVisualStyleBackColor = True
        '
        'PerfilesNButtonLeft
        '
        Me.PerfilesNButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesNButtonLeft.CausesValidation = False
        Me.PerfilesNButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesNButtonLeft.Location = New System.Drawing.Point(85, 154)
        Me.PerfilesNButtonLeft.Name = "TellaNoBotonClick1"
        Me.PerfilesNButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesNButtonLeft.TabIndex = 114
        Me.PerfilesNButtonLeft.TabStop = False
        Me.PerfilesNButtonLeft.Text = "N"
        Me.PerfilesNButtonLeft.UseVisualStyleBackColor = True
        '
        'PerfilesTButtonLeft
        '
        Me.PerfilesTButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.PerfilesTButtonLeft.CausesValidation = False
        Me.PerfilesTButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesTButtonLeft.Location = New System.Drawing.Point(49, 154)
        Me.PerfilesTButtonLeft.Name = "TellaNoBotonClick2"
        Me.PerfilesTButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.PerfilesTButtonLeft.TabIndex = 113
        Me.PerfilesTButtonLeft.TabStop = False
        Me.PerfilesTButtonLeft.Text = "T"
        Me.PerfilesTButtonLeft.UseVisualStyleBackColor = True
        '
        'PerfilesCombinadosList
        '
        Me.PerfilesCombinadosList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PerfilesCombinadosList.CheckOnClick = True
        Me.PerfilesCombinadosList.ColumnWidth = 300
        Me.PerfilesCombinadosList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesCombinadosList.Location = New System.Drawing.Point(125, 150)
        Me.PerfilesCombinadosList.Name = "ListaPerfilesCombinados"
        Me.PerfilesCombinadosList.Size = New System.Drawing.Size(199, 114)
        Me.PerfilesCombinadosList.TabIndex = 112
        '
        'PerfilesProporcionesList
        '
        Me.PerfilesProporcionesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PerfilesProporcionesList.CheckOnClick = True
        Me.PerfilesProporcionesList.ColumnWidth = 300
        Me.PerfilesProporcionesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesProporcionesList.Location = New System.Drawing.Point(125, 15)
        Me.PerfilesProporcionesList.Name = "ListaPerfilesProporciones"
        Me.PerfilesProporcionesList.Size = New System.Drawing.Size(199, 130)
        Me.PerfilesProporcionesList.TabIndex = 111
        '
        'PerfilesList
        '
        Me.PerfilesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PerfilesList.CheckOnClick = True
        Me.PerfilesList.ColumnWidth = 300
        Me.PerfilesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PerfilesList.Location = New System.Drawing.Point(16, 15)
        Me.PerfilesList.Name = "ListaPerfiles"
        Me.PerfilesList.Size = New System.Drawing.Size(99, 130)
        Me.PerfilesList.TabIndex = 110
        '
        'FastFoodTabPage
        '
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodNButtonRight)
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodTButtonRight)
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodNButtonLeft)
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodTButtonLeft)
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodIngredientesList)
        Me.FastFoodTabPage.Controls.Add(Me.FastFoodBaseList)
        Me.FastFoodTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.FastFoodTabPage.Name = "UltraTabPageControl7"
        Me.FastFoodTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'FastFoodNButtonRight
        '
        Me.FastFoodNButtonRight.BackColor = System.Drawing.Color.Transparent
        Me.FastFoodNButtonRight.CausesValidation = False
        Me.FastFoodNButtonRight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodNButtonRight.Location = New System.Drawing.Point(315, 142)
        Me.FastFoodNButtonRight.Name = "TellaNoBotonClick15"
        Me.FastFoodNButtonRight.Size = New System.Drawing.Size(30, 28)
        Me.FastFoodNButtonRight.TabIndex = 116
        Me.FastFoodNButtonRight.TabStop = False
        Me.FastFoodNButtonRight.Text = "N"
        Me.FastFoodNButtonRight.UseVisualStyleBackColor = True
        '
        'FastFoodTButtonRight
        '
        Me.FastFoodTButtonRight.BackColor = System.Drawing.Color.Transparent
        Me.FastFoodTButtonRight.CausesValidation = False
        Me.FastFoodTButtonRight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodTButtonRight.Location = New System.Drawing.Point(279, 142)
        Me.FastFoodTButtonRight.Name = "TellaNoBotonClick16"
        Me.FastFoodTButtonRight.Size = New System.Drawing.Size(30, 28)
        Me.FastFoodTButtonRight.TabIndex = 115
        Me.FastFoodTButtonRight.TabStop = False
        Me.FastFoodTButtonRight.Text = "T"
        Me.FastFoodTButtonRight.UseVisualStyleBackColor = True
        '
        'FastFoodNButtonLeft
        '
        Me.FastFoodNButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.FastFoodNButtonLeft.CausesValidation = False
        Me.FastFoodNButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodNButtonLeft.Location = New System.Drawing.Point(144, 142)
        Me.FastFoodNButtonLeft.Name = "TellaNoBotonClick13"
        Me.FastFoodNButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.FastFoodNButtonLeft.TabIndex = 114
        Me.FastFoodNButtonLeft.TabStop = False
        Me.FastFoodNButtonLeft.Text = "N"
        Me.FastFoodNButtonLeft.UseVisualStyleBackColor = True
        '
        'FastFoodTButtonLeft
        '
        Me.FastFoodTButtonLeft.BackColor = System.Drawing.Color.Transparent
        Me.FastFoodTButtonLeft.CausesValidation = False
        Me.FastFoodTButtonLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodTButtonLeft.Location = New System.Drawing.Point(108, 142)
        Me.FastFoodTButtonLeft.Name = "TellaNoBotonClick14"
        Me.FastFoodTButtonLeft.Size = New System.Drawing.Size(30, 28)
        Me.FastFoodTButtonLeft.TabIndex = 113
        Me.FastFoodTButtonLeft.TabStop = False
        Me.FastFoodTButtonLeft.Text = "T"
        Me.FastFoodTButtonLeft.UseVisualStyleBackColor = True
        '
        'FastFoodIngredientesList
        '
        Me.FastFoodIngredientesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FastFoodIngredientesList.CheckOnClick = True
        Me.FastFoodIngredientesList.ColumnWidth = 300
        Me.FastFoodIngredientesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodIngredientesList.Location = New System.Drawing.Point(188, 22)
        Me.FastFoodIngredientesList.Name = "ListaFastFoodIngredientes"
        Me.FastFoodIngredientesList.Size = New System.Drawing.Size(157, 114)
        Me.FastFoodIngredientesList.TabIndex = 110
        '
        'FastFoodBaseList
        '
        Me.FastFoodBaseList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FastFoodBaseList.CheckOnClick = True
        Me.FastFoodBaseList.ColumnWidth = 300
        Me.FastFoodBaseList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FastFoodBaseList.Location = New System.Drawing.Point(16, 22)
        Me.FastFoodBaseList.Name = "ListaFastFoodBase"
        Me.FastFoodBaseList.Size = New System.Drawing.Size(157, 114)
        Me.FastFoodBaseList.TabIndex = 109
        '
        'MenusTabPage
        '
        Me.MenusTabPage.Controls.Add(Me.MenusNButton)
        Me.MenusTabPage.Controls.Add(Me.MenusTButton)
        Me.MenusTabPage.Controls.Add(Me.MenusList)
        Me.MenusTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.MenusTabPage.Name = "UltraTabPageControl8"
        Me.MenusTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'MenusNButton
        '
        Me.MenusNButton.BackColor = System.Drawing.Color.Transparent
        Me.MenusNButton.CausesValidation = False
        Me.MenusNButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenusNButton.Location = New System.Drawing.Point(224, 133)
        Me.MenusNButton.Name = "TellaNoBotonClick17"
        Me.MenusNButton.Size = New System.Drawing.Size(30, 28)
        Me.MenusNButton.TabIndex = 114
        Me.MenusNButton.TabStop = False
        Me.MenusNButton.Text = "N"
        Me.MenusNButton.UseVisualStyleBackColor = True
        '
        'MenusTButton
        '
        Me.MenusTButton.BackColor = System.Drawing.Color.Transparent
        Me.MenusTButton.CausesValidation = False
        Me.MenusTButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenusTButton.Location = New System.Drawing.Point(188, 133)
        Me.MenusTButton.Name = "TellaNoBotonClick18"
        Me.MenusTButton.Size = New System.Drawing.Size(30, 28)
        Me.MenusTButton.TabIndex = 113
        Me.MenusTButton.TabStop = False
        Me.MenusTButton.Text = "T"
        Me.MenusTButton.UseVisualStyleBackColor = True
        '
        'MenusList
        '
        Me.MenusList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MenusList.CheckOnClick = True
        Me.MenusList.ColumnWidth = 300
        Me.MenusList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenusList.Location = New System.Drawing.Point(16, 13)
        Me.MenusList.Name = "ListaMenus"
        Me.MenusList.Size = New System.Drawing.Size(238, 114)
        Me.MenusList.TabIndex = 110
        '
        'SalonesTabPage
        '
        Me.SalonesTabPage.Controls.Add(Me.SalonesNButton)
        Me.SalonesTabPage.Controls.Add(Me.SalonesTButton)
        Me.SalonesTabPage.Controls.Add(Me.SalonesList)
        Me.SalonesTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SalonesTabPage.Name = "UltraTabPageControl9"
        Me.SalonesTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'SalonesNButton
        '
        Me.SalonesNButton.BackColor = System.Drawing.Color.Transparent
        Me.SalonesNButton.CausesValidation = False
        Me.SalonesNButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesNButton.Location = New System.Drawing.Point(228, 142)
        Me.SalonesNButton.Name = "TellaNoBotonClick19"
        Me.SalonesNButton.Size = New System.Drawing.Size(30, 28)
        Me.SalonesNButton.TabIndex = 114
        Me.SalonesNButton.TabStop = False
        Me.SalonesNButton.Text = "N"
        Me.SalonesNButton.UseVisualStyleBackColor = True
        '
        'SalonesTButton
        '
        Me.SalonesTButton.BackColor = System.Drawing.Color.Transparent
        Me.SalonesTButton.CausesValidation = False
        Me.SalonesTButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesTButton.Location = New System.Drawing.Point(192, 142)
        Me.SalonesTButton.Name = "TellaNoBotonClick20"
        Me.SalonesTButton.Size = New System.Drawing.Size(30, 28)
        Me.SalonesTButton.TabIndex = 113
        Me.SalonesTButton.TabStop = False
        Me.SalonesTButton.Text = "T"
        Me.SalonesTButton.UseVisualStyleBackColor = True
        '
        'SalonesList
        '
        Me.SalonesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SalonesList.CheckOnClick = True
        Me.SalonesList.ColumnWidth = 300
        Me.SalonesList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalonesList.Location = New System.Drawing.Point(16, 22)
        Me.SalonesList.Name = "ListaSalones"
        Me.SalonesList.Size = New System.Drawing.Size(243, 114)
        Me.SalonesList.TabIndex = 109
        '
        'TarifasTabPage
        '
        Me.TarifasTabPage.Controls.Add(Me.TarifasList)
        Me.TarifasTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TarifasTabPage.Name = "UltraTabPageControl10"
        Me.TarifasTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'TarifasList
        '
        Me.TarifasList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TarifasList.CheckOnClick = True
        Me.TarifasList.ColumnWidth = 300
        Me.TarifasList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifasList.Location = New System.Drawing.Point(16, 12)
        Me.TarifasList.Name = "ListaTarifas"
        Me.TarifasList.Size = New System.Drawing.Size(228, 114)
        Me.TarifasList.TabIndex = 110
        '
        'TratamientosTabPage
        '
        Me.TratamientosTabPage.Controls.Add(Me.TarifasNButton)
        Me.TratamientosTabPage.Controls.Add(Me.TarifasTButton)
        Me.TratamientosTabPage.Controls.Add(Me.TratamientosList)
        Me.TratamientosTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TratamientosTabPage.Name = "UltraTabPageControl11"
        Me.TratamientosTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'TarifasNButton
        '
        Me.TarifasNButton.BackColor = System.Drawing.Color.Transparent
        Me.TarifasNButton.CausesValidation = False
        Me.TarifasNButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifasNButton.Location = New System.Drawing.Point(214, 142)
        Me.TarifasNButton.Name = "TellaNoBotonClick23"
        Me.TarifasNButton.Size = New System.Drawing.Size(30, 28)
        Me.TarifasNButton.TabIndex = 116
        Me.TarifasNButton.TabStop = False
        Me.TarifasNButton.Text = "N"
        Me.TarifasNButton.UseVisualStyleBackColor = True
        '
        'TarifasTButton
        '
        Me.TarifasTButton.BackColor = System.Drawing.Color.Transparent
        Me.TarifasTButton.CausesValidation = False
        Me.TarifasTButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TarifasTButton.Location = New System.Drawing.Point(178, 142)
        Me.TarifasTButton.Name = "TellaNoBotonClick24"
        Me.TarifasTButton.Size = New System.Drawing.Size(30, 28)
        Me.TarifasTButton.TabIndex = 115
        Me.TarifasTButton.TabStop = False
        Me.TarifasTButton.Text = "T"
        Me.TarifasTButton.UseVisualStyleBackColor = True
        '
        'TratamientosList
        '
        Me.TratamientosList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TratamientosList.CheckOnClick = True
        Me.TratamientosList.ColumnWidth = 300
        Me.TratamientosList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TratamientosList.Location = New System.Drawing.Point(20, 22)
        Me.TratamientosList.Name = "ListaTratamientos"
        Me.TratamientosList.Size = New System.Drawing.Size(224, 114)
        Me.TratamientosList.TabIndex = 110
        '
        'TyCTabPage
        '
        Me.TyCTabPage.Controls.Add(Me.TyCNButton)
        Me.TyCTabPage.Controls.Add(Me.TyCTButton)
        Me.TyCTabPage.Controls.Add(Me.TyCList)
        Me.TyCTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.TyCTabPage.Name = "UltraTabPageControl12"
        Me.TyCTabPage.Size = New System.Drawing.Size(371, 269)
        '
        'TyCNButton
        '
        Me.TyCNButton.BackColor = System.Drawing.Color.Transparent
        Me.TyCNButton.CausesValidation = False
        Me.TyCNButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TyCNButton.Location = New System.Drawing.Point(237, 133)
        Me.TyCNButton.Name = "TellaNoBotonClick25"
        Me.TyCNButton.Size = New System.Drawing.Size(30, 28)
        Me.TyCNButton.TabIndex = 116
        Me.TyCNButton.TabStop = False
        Me.TyCNButton.Text = "N"
        Me.TyCNButton.UseVisualStyleBackColor = True
        '
        'TyCTButton
        '
        Me.TyCTButton.BackColor = System.Drawing.Color.Transparent
        Me.TyCTButton.CausesValidation = False
        Me.TyCTButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TyCTButton.Location = New System.Drawing.Point(201, 133)
        Me.TyCTButton.Name = "TellaNoBotonClick26"
        Me.TyCTButton.Size = New System.Drawing.Size(30, 28)
        Me.TyCTButton.TabIndex = 115
        Me.TyCTButton.TabStop = False
        Me.TyCTButton.Text = "T"
        Me.TyCTButton.UseVisualStyleBackColor = True
        '
        'TyCList
        '
        Me.TyCList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TyCList.CheckOnClick = True
        Me.TyCList.ColumnWidth = 300
        Me.TyCList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TyCList.Location = New System.Drawing.Point(20, 13)
        Me.TyCList.Name = "ListaTyC"
        Me.TyCList.Size = New System.Drawing.Size(247, 114)
        Me.TyCList.TabIndex = 110
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(622, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(203, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(512, 20)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "INTRODUZCA SOLAMENTE LOS IVAS SUJETOS A CAMBIOS"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(419, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "%"
        '
        'RedondeoGenLabel
        '
        Me.RedondeoGenLabel.AutoSize = True
        Me.RedondeoGenLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedondeoGenLabel.Location = New System.Drawing.Point(540, 73)
        Me.RedondeoGenLabel.Name = "RedondeoGenLabel"
        Me.RedondeoGenLabel.Size = New System.Drawing.Size(139, 15)
        Me.RedondeoGenLabel.TabIndex = 66
        Me.RedondeoGenLabel.Text = "Redondeo a múltiplo de"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ArticulosGrid)
        Me.GroupBox2.Controls.Add(Me.TodosSegunSeleccion)
        Me.GroupBox2.Controls.Add(Me.txt_RedondeoGen)
        Me.GroupBox2.Controls.Add(Me.txt_AumentoGen)
        Me.GroupBox2.Controls.Add(Me.PasswordEditor)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ug_CambiosIVA)
        Me.GroupBox2.Controls.Add(Me.codigo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.FechaPicker)
        Me.GroupBox2.Controls.Add(Me.PorExcesoCheck)
        Me.GroupBox2.Controls.Add(Me.RedondeoGenLabel)
        Me.GroupBox2.Controls.Add(Me.opt_TipoActualizacion)
        Me.GroupBox2.Controls.Add(Me.ActivarCambioIvaCheck)
        Me.GroupBox2.Controls.Add(Me.FechaLabel)
        Me.GroupBox2.Controls.Add(Me.MainTabControl)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(977, 593)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        '
        'ArticulosGrid
        '
        Me.ArticulosGrid.ArribaAbajo = False
        Me.ArticulosGrid.AsignarLayoutEdicion = True
        Me.ArticulosGrid.AsignarLayoutLectura = False
        Me.ArticulosGrid.BloquearEdicion = False
        Me.ArticulosGrid.DataSource = Me.ArticulosBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticulosGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.ArticulosGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ArticulosGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticulosGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.ArticulosGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticulosGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticulosGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticulosGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticulosGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticulosGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.ArticulosGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticulosGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticulosGrid.Location = New System.Drawing.Point(3, 318)
        Me.ArticulosGrid.Name = "GridArticulosDepar"
        Me.ArticulosGrid.Size = New System.Drawing.Size(584, 272)
        Me.ArticulosGrid.TabIndex = 112
        '
        'ArticulosBindingSource
        '
        Me.ArticulosBindingSource.DataMember = "CambiosIVA_Cabecera_CambiosIVA_Articulos"
        Me.ArticulosBindingSource.DataSource = Me.CabeceraBindingSource
        '
        'CabeceraBindingSource
        '
        Me.CabeceraBindingSource.DataMember = "CambiosIVA_Cabecera"
        Me.CabeceraBindingSource.DataSource = Me.DsCambioIVA
        '
        'DsCambioIVA
        '
        Me.DsCambioIVA.DataSetName = "DsCambioIVA"
        Me.DsCambioIVA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TodosSegunSeleccion
        '
        Appearance11.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Me.TodosSegunSeleccion.Appearance = Appearance11
        Me.TodosSegunSeleccion.BackColor = System.Drawing.Color.Transparent
        Me.TodosSegunSeleccion.BloquearEdicion = False
        Me.TodosSegunSeleccion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.TodosSegunSeleccion.CheckedIndex = 0
        Me.TodosSegunSeleccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "TodosSegunSeleccion", True))
        Me.TodosSegunSeleccion.ItemAppearance = Appearance12
        ValueListItem1.DataValue = CType(0, Short)
        ValueListItem1.DisplayText = "Procesar Todos los Artículos"
        ValueListItem2.DataValue = CType(1, Short)
        ValueListItem2.DisplayText = "Procesar Según Selección"
        Me.TodosSegunSeleccion.Items.Add(ValueListItem1)
        Me.TodosSegunSeleccion.Items.Add(ValueListItem2)
        Me.TodosSegunSeleccion.ItemSpacingVertical = 5
        Me.TodosSegunSeleccion.Location = New System.Drawing.Point(8, 271)
        Me.TodosSegunSeleccion.Name = "TodosSegunSeleccion"
        Me.TodosSegunSeleccion.Size = New System.Drawing.Size(244, 41)
        Me.TodosSegunSeleccion.TabIndex = 111
        Me.TodosSegunSeleccion.Text = "Procesar Todos los Artículos"
        '
        'txt_RedondeoGen
        '
        Me.txt_RedondeoGen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "RedondeoGen", True))
        Me.txt_RedondeoGen.Location = New System.Drawing.Point(681, 69)
        Me.txt_RedondeoGen.Name = "txt_RedondeoGen"
        Me.txt_RedondeoGen.Size = New System.Drawing.Size(81, 22)
        Me.txt_RedondeoGen.TabIndex = 99
        Me.txt_RedondeoGen.Value = Nothing
        '
        'txt_AumentoGen
        '
        Me.txt_AumentoGen.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "AumentoGen", True))
        Me.txt_AumentoGen.Location = New System.Drawing.Point(441, 69)
        Me.txt_AumentoGen.Name = "txt_AumentoGen"
        Me.txt_AumentoGen.Size = New System.Drawing.Size(85, 22)
        Me.txt_AumentoGen.TabIndex = 98
        Me.txt_AumentoGen.Value = Nothing
        '
        'PasswordEditor
        '
        Me.PasswordEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Password", True))
        Me.PasswordEditor.Location = New System.Drawing.Point(696, 16)
        Me.PasswordEditor.MaskInput = "nnnn"
        Me.PasswordEditor.Name = "txt_Password"
        Me.PasswordEditor.Size = New System.Drawing.Size(83, 22)
        Me.PasswordEditor.TabIndex = 97
        Me.PasswordEditor.Value = Nothing
        '
        'ug_CambiosIVA
        '
        Me.ug_CambiosIVA.ArribaAbajo = False
        Me.ug_CambiosIVA.AsignarLayoutEdicion = True
        Me.ug_CambiosIVA.AsignarLayoutLectura = False
        Me.ug_CambiosIVA.BloquearEdicion = False
        Me.ug_CambiosIVA.DataSource = Me.LineasBindingSource
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ug_CambiosIVA.DisplayLayout.Appearance = Appearance13
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn10.Header.VisiblePosition = 4
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn13.Header.VisiblePosition = 7
        UltraGridColumn14.Header.VisiblePosition = 8
        UltraGridColumn15.Header.VisiblePosition = 9
        UltraGridColumn16.Header.VisiblePosition = 10
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        Me.ug_CambiosIVA.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ug_CambiosIVA.DisplayLayout.MaxColScrollRegions = 1
        Me.ug_CambiosIVA.DisplayLayout.MaxRowScrollRegions = 1
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance14.ForeColor = System.Drawing.Color.Black
        Me.ug_CambiosIVA.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ug_CambiosIVA.DisplayLayout.Override.FixedRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ug_CambiosIVA.DisplayLayout.Override.HeaderAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ug_CambiosIVA.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ug_CambiosIVA.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ug_CambiosIVA.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance22
        Me.ug_CambiosIVA.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.ug_CambiosIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ug_CambiosIVA.Location = New System.Drawing.Point(8, 125)
        Me.ug_CambiosIVA.Name = "ug_CambiosIVA"
        Me.ug_CambiosIVA.Size = New System.Drawing.Size(960, 119)
        Me.ug_CambiosIVA.TabIndex = 94
        '
        'LineasBindingSource
        '
        Me.LineasBindingSource.DataMember = "FK_CambiosIVA_Lineas_CambiosIVA_Cabecera"
        Me.LineasBindingSource.DataSource = Me.CabeceraBindingSource
        '
        'codigo
        '
        Me.codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "Codigo", True))
        Me.codigo.Location = New System.Drawing.Point(14, 700)
        Me.codigo.Name = "codigo"
        Me.codigo.Size = New System.Drawing.Size(15, 22)
        Me.codigo.TabIndex = 94
        Me.codigo.Value = Nothing
        Me.codigo.Visible = False
        '
        'FechaPicker
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColorDisabled = System.Drawing.Color.White
        Me.FechaPicker.Appearance = Appearance23
        Me.FechaPicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "FechaModificacion", True))
        Me.FechaPicker.DataFilter = FiltroGrid2
        Me.FechaPicker.Location = New System.Drawing.Point(148, 17)
        Me.FechaPicker.Name = "dtp_fecha"
        Me.FechaPicker.Size = New System.Drawing.Size(111, 22)
        Me.FechaPicker.TabIndex = 70
        '
        'PorExcesoCheck
        '
        Appearance24.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.PorExcesoCheck.Appearance = Appearance24
        Me.PorExcesoCheck.BackColor = System.Drawing.Color.Transparent
        Me.PorExcesoCheck.BitAsociado = 0
        Me.PorExcesoCheck.BloquearEdicion = False
        Me.PorExcesoCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Arial"
        Appearance25.FontData.SizeInPoints = 9.0!
        Me.PorExcesoCheck.CheckedAppearance = Appearance25
        Me.PorExcesoCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CabeceraBindingSource, "PorExceso", True))
        Me.PorExcesoCheck.Location = New System.Drawing.Point(773, 70)
        Me.PorExcesoCheck.Name = "chk_PorExceso"
        Me.PorExcesoCheck.Size = New System.Drawing.Size(111, 20)
        Me.PorExcesoCheck.TabIndex = 68
        Me.PorExcesoCheck.Text = "Por Exceso"
        '
        'opt_TipoActualizacion
        '
        Appearance26.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance26.FontData.BoldAsString = "True"
        Appearance26.FontData.Name = "Arial"
        Appearance26.FontData.SizeInPoints = 9.0!
        Me.opt_TipoActualizacion.Appearance = Appearance26
        Me.opt_TipoActualizacion.BackColor = System.Drawing.Color.Transparent
        Me.opt_TipoActualizacion.BloquearEdicion = False
        Me.opt_TipoActualizacion.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_TipoActualizacion.CheckedIndex = 0
        Me.opt_TipoActualizacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CabeceraBindingSource, "TipoActualizacion", True))
        Me.opt_TipoActualizacion.ItemAppearance = Appearance27
        ValueListItem3.DataValue = CType(0, Short)
        ValueListItem3.DisplayText = "Actualizar Precios de Artículos Según el % de Aumento del Tipo de Iva"
        ValueListItem4.DataValue = CType(1, Short)
        ValueListItem4.DisplayText = "Actualizar Todos los Artículos Según este % de Aumento"
        Me.opt_TipoActualizacion.Items.Add(ValueListItem3)
        Me.opt_TipoActualizacion.Items.Add(ValueListItem4)
        Me.opt_TipoActualizacion.ItemSpacingVertical = 5
        Me.opt_TipoActualizacion.Location = New System.Drawing.Point(16, 50)
        Me.opt_TipoActualizacion.Name = "opt_TipoActualizacion"
        Me.opt_TipoActualizacion.Size = New System.Drawing.Size(398, 41)
        Me.opt_TipoActualizacion.TabIndex = 65
        Me.opt_TipoActualizacion.Text = "Actualizar Precios de Artículos Según el % de Aumento del Tipo de Iva"
        '
        'ActivarCambioIvaCheck
        '
        Me.ActivarCambioIvaCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivarCambioIvaCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CabeceraBindingSource, "Activar_Cambio_IVA", True))
        Me.ActivarCambioIvaCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarCambioIvaCheck.ForeColor = System.Drawing.Color.Maroon
        Me.ActivarCambioIvaCheck.Location = New System.Drawing.Point(270, 16)
        Me.ActivarCambioIvaCheck.Name = "chk_Activar_Cambio"
        Me.ActivarCambioIvaCheck.Size = New System.Drawing.Size(334, 25)
        Me.ActivarCambioIvaCheck.TabIndex = 64
        Me.ActivarCambioIvaCheck.Text = "ACTIVAR CAMBIO DE IVA EN FECHA INDICADA"
        '
        'FechaLabel
        '
        Me.FechaLabel.BackColor = System.Drawing.Color.Transparent
        Me.FechaLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaLabel.Location = New System.Drawing.Point(13, 17)
        Me.FechaLabel.Name = "LblFecha"
        Me.FechaLabel.Size = New System.Drawing.Size(133, 23)
        Me.FechaLabel.TabIndex = 59
        Me.FechaLabel.Text = "Fecha Cambio de Iva"
        Me.FechaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.MainTabControl.Controls.Add(Me.ArticulosTabPage)
        Me.MainTabControl.Controls.Add(Me.PerfilesTabPage)
        Me.MainTabControl.Controls.Add(Me.FastFoodTabPage)
        Me.MainTabControl.Controls.Add(Me.MenusTabPage)
        Me.MainTabControl.Controls.Add(Me.SalonesTabPage)
        Me.MainTabControl.Controls.Add(Me.TarifasTabPage)
        Me.MainTabControl.Controls.Add(Me.TratamientosTabPage)
        Me.MainTabControl.Controls.Add(Me.TyCTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(599, 295)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.MainTabControl.Size = New System.Drawing.Size(375, 295)
        Me.MainTabControl.TabIndex = 110
        UltraTab1.Key = "articulos"
        UltraTab1.TabPage = Me.ArticulosTabPage
        UltraTab1.Text = "Artículos"
        UltraTab2.Key = "perfiles"
        UltraTab2.TabPage = Me.PerfilesTabPage
        UltraTab2.Text = "Perfiles"
        UltraTab3.Key = "fastfood"
        UltraTab3.TabPage = Me.FastFoodTabPage
        UltraTab3.Text = "FastFood"
        UltraTab4.Key = "menus"
        UltraTab4.TabPage = Me.MenusTabPage
        UltraTab4.Text = "Menús"
        UltraTab5.Key = "salones"
        UltraTab5.TabPage = Me.SalonesTabPage
        UltraTab5.Text = "Salones"
        UltraTab6.Key = "tarifas"
        UltraTab6.TabPage = Me.TarifasTabPage
        UltraTab6.Text = "Tarifas"
        UltraTab7.Key = "tratamientos"
        UltraTab7.TabPage = Me.TratamientosTabPage
        UltraTab7.Text = "Tratamientos"
        UltraTab8.Key = "TyC"
        UltraTab8.TabPage = Me.TyCTabPage
        UltraTab8.Text = "Talla y Color"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(371, 269)
        '
        'TellaNoBotonSinFoco3
        '
        Me.TellaNoBotonSinFoco3.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoBotonSinFoco3.CausesValidation = False
        Me.TellaNoBotonSinFoco3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TellaNoBotonSinFoco3.Location = New System.Drawing.Point(186, 244)
        Me.TellaNoBotonSinFoco3.Name = "TellaNoBotonSinFoco3"
        Me.TellaNoBotonSinFoco3.Size = New System.Drawing.Size(30, 28)
        Me.TellaNoBotonSinFoco3.TabIndex = 101
        Me.TellaNoBotonSinFoco3.TabStop = False
        Me.TellaNoBotonSinFoco3.Text = "N"
        Me.TellaNoBotonSinFoco3.UseVisualStyleBackColor = True
        '
        'PreciosPactadosCheck
        '
        Me.PreciosPactadosCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreciosPactadosCheck.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CabeceraBindingSource, "ModPreciosPactadosClientes", True))
        Me.PreciosPactadosCheck.Location = New System.Drawing.Point(9, 16)
        Me.PreciosPactadosCheck.Name = "CheckBox1"
        Me.PreciosPactadosCheck.Size = New System.Drawing.Size(195, 24)
        Me.PreciosPactadosCheck.TabIndex = 104
        Me.PreciosPactadosCheck.Text = "Precios Pactados Clientes"
        '
        'ToggleTButton
        '
        Me.ToggleTButton.BackColor = System.Drawing.Color.Transparent
        Me.ToggleTButton.CausesValidation = False
        Me.ToggleTButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleTButton.Location = New System.Drawing.Point(150, 244)
        Me.ToggleTButton.Name = "TellaNoBotonSinFoco4"
        Me.ToggleTButton.Size = New System.Drawing.Size(30, 28)
        Me.ToggleTButton.TabIndex = 100
        Me.ToggleTButton.TabStop = False
        Me.ToggleTButton.Text = "T"
        Me.ToggleTButton.UseVisualStyleBackColor = True
        '
        'BorrarButton
        '
        Me.BorrarButton.Appearance = Appearance28
        Me.BorrarButton.BackColor = System.Drawing.Color.Transparent
        Me.BorrarButton.ConHover = True
        Me.BorrarButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BorrarButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.BorrarButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.BorrarButton.Image = Nothing
        Me.BorrarButton.Location = New System.Drawing.Point(816, 636)
        Me.BorrarButton.Name = "btn_borrar"
        Me.BorrarButton.PressedAppearance = Appearance28
        Me.BorrarButton.Size = New System.Drawing.Size(162, 45)
        Me.BorrarButton.TabIndex = 100
        Me.BorrarButton.Text = "BORRAR Y SALIR"
        Me.BorrarButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BorrarButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Red
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(129, 636)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(681, 45)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "¡¡¡ MUY IMPORTANTE !!! RECUERDE CONFIGURAR FECHA Y HORA DEL PC CORRECTAMENTE PARA " &
    "QUE EL PROCESO SE ACTIVE ADECUADAMENTE"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AyudaButton
        '
        Me.AyudaButton.Appearance = Appearance29
        Me.AyudaButton.BackColor = System.Drawing.Color.Transparent
        Me.AyudaButton.ConHover = True
        Me.AyudaButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.AyudaButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Redondeado
        Me.AyudaButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AyudaButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.AyudaButton.Image = Nothing
        Me.AyudaButton.Location = New System.Drawing.Point(7, 636)
        Me.AyudaButton.Name = "btn_ayuda"
        Me.AyudaButton.PressedAppearance = Appearance29
        Me.AyudaButton.Size = New System.Drawing.Size(116, 45)
        Me.AyudaButton.TabIndex = 102
        Me.AyudaButton.Text = "AYUDA"
        Me.AyudaButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AyudaButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ArticulosDirectBindingSource
        '
        Me.ArticulosDirectBindingSource.DataMember = "CambiosIVA_Articulos"
        Me.ArticulosDirectBindingSource.DataSource = Me.DsCambioIVA
        '
        'ConfigCambioIvaForm
        '
        Me.ClientSize = New System.Drawing.Size(984, 688)
        Me.Name = "FormConfigCambioIVAS"
        Me.Text = "ne"
        Me.PanelPpal.ResumeLayout(False)
        Me.ArticulosTabPage.ResumeLayout(False)
        Me.PerfilesTabPage.ResumeLayout(False)
        Me.FastFoodTabPage.ResumeLayout(False)
        Me.MenusTabPage.ResumeLayout(False)
        Me.SalonesTabPage.ResumeLayout(False)
        Me.TarifasTabPage.ResumeLayout(False)
        Me.TratamientosTabPage.ResumeLayout(False)
        Me.TyCTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ArticulosGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticulosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCambioIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TodosSegunSeleccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_RedondeoGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_AumentoGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ug_CambiosIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaPicker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_TipoActualizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        CType(Me.ArticulosDirectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PorExcesoCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents opt_TipoActualizacion As CapaUtil.TellaNoEditorOption
    Friend WithEvents ActivarCambioIvaCheck As CheckBox
    Friend WithEvents FechaLabel As Label
    Friend WithEvents CabeceraBindingSource As BindingSource
    Friend WithEvents DsCambioIVA As CapaDatos.DsCambioIVA
    Friend WithEvents LineasBindingSource As BindingSource
    Friend WithEvents FechaPicker As CapaUtil.TellaNoEditorFecha
    Friend WithEvents PreciosPactadosCheck As CheckBox
    Friend WithEvents codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ug_CambiosIVA As CapaUtil.TellaNoGrid
    Friend WithEvents BorrarButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PasswordEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents txt_RedondeoGen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents txt_AumentoGen As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Label7 As Label
    Friend WithEvents AyudaButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents RedondeoGenLabel As Label
    Friend WithEvents TellaNoBotonSinFoco3 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ToggleTButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MainTabControl As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents PerfilesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents FastFoodTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MenusTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PerfilesList As CheckedListBox
    Friend WithEvents FastFoodIngredientesList As CheckedListBox
    Friend WithEvents FastFoodBaseList As CheckedListBox
    Friend WithEvents SalonesTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SalonesList As CheckedListBox
    Friend WithEvents MenusList As CheckedListBox
    Friend WithEvents TarifasTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TarifasList As CheckedListBox
    Friend WithEvents TratamientosTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TratamientosList As CheckedListBox
    Friend WithEvents TyCTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents TyCList As CheckedListBox
    Friend WithEvents PerfilesCombinadosList As CheckedListBox
    Friend WithEvents PerfilesProporcionesList As CheckedListBox
    Friend WithEvents ArticulosTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticulosNButtonLower As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticulosTButtonLower As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticulosNButtonUpper As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticulosTButtonUpper As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticulosNButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents ArticulosTButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents CombinadosList As CheckedListBox
    Friend WithEvents ProporcionesList As CheckedListBox
    Friend WithEvents ArticulosList As CheckedListBox
    Friend WithEvents PerfilesNButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents PerfilesTButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents PerfilesNButtonLower As CapaUtil.TellaNoBotonClick
    Friend WithEvents PerfilesTButtonLower As CapaUtil.TellaNoBotonClick
    Friend WithEvents PerfilesNButtonUpper As CapaUtil.TellaNoBotonClick
    Friend WithEvents PerfilesTButtonUpper As CapaUtil.TellaNoBotonClick
    Friend WithEvents FastFoodNButtonRight As CapaUtil.TellaNoBotonClick
    Friend WithEvents FastFoodTButtonRight As CapaUtil.TellaNoBotonClick
    Friend WithEvents FastFoodNButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents FastFoodTButtonLeft As CapaUtil.TellaNoBotonClick
    Friend WithEvents MenusNButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents MenusTButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SalonesNButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SalonesTButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TarifasNButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TarifasTButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TyCNButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TyCTButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TodosSegunSeleccion As CapaUtil.TellaNoEditorOption
    Friend WithEvents ArticulosGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticulosDirectBindingSource As BindingSource
    Friend WithEvents ArticulosBindingSource As BindingSource
End Class
