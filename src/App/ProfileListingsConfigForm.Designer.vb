<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileListingsConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProfileListingsConfigForm))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Titulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID_Listado")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.HiddenPicture = New System.Windows.Forms.PictureBox()
        Me.ExternalListingsButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SpecialListingsButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ManagementButton = New CapaUtil.TellaNoBotonBuscador()
        Me.TpvConfigButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SelectListingButton = New CapaUtil.TellaNoBotonBuscador()
        Me.SectionsCombo = New CapaUtil.TellaNoEditorCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UtilitiesButton = New CapaUtil.TellaNoBotonBuscador()
        Me.StocksButton = New CapaUtil.TellaNoBotonBuscador()
        Me.InvoicesButton = New CapaUtil.TellaNoBotonBuscador()
        Me.DepartmentsButton = New CapaUtil.TellaNoBotonBuscador()
        Me.FilesButton = New CapaUtil.TellaNoBotonBuscador()
        Me.ListingsGrid = New CapaUtil.TellaNoGrid()
        Me.LinesGrid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfileDataSet = New CapaDatos.DsPerfilListados()
        Me.MainTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PassWord = New CapaUtil.TellaNoEditorTexto()
        Me.Activar_PassWord = New CapaUtil.TellaNoEditorCheck()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.HiddenPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SectionsCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListingsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(942, 679)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.HiddenPicture)
        Me.UltraTabPageControl1.Controls.Add(Me.ExternalListingsButton)
        Me.UltraTabPageControl1.Controls.Add(Me.SpecialListingsButton)
        Me.UltraTabPageControl1.Controls.Add(Me.ManagementButton)
        Me.UltraTabPageControl1.Controls.Add(Me.TpvConfigButton)
        Me.UltraTabPageControl1.Controls.Add(Me.SelectListingButton)
        Me.UltraTabPageControl1.Controls.Add(Me.SectionsCombo)
        Me.UltraTabPageControl1.Controls.Add(Me.Label1)
        Me.UltraTabPageControl1.Controls.Add(Me.UtilitiesButton)
        Me.UltraTabPageControl1.Controls.Add(Me.StocksButton)
        Me.UltraTabPageControl1.Controls.Add(Me.InvoicesButton)
        Me.UltraTabPageControl1.Controls.Add(Me.DepartmentsButton)
        Me.UltraTabPageControl1.Controls.Add(Me.FilesButton)
        Me.UltraTabPageControl1.Controls.Add(Me.ListingsGrid)
        Me.UltraTabPageControl1.Controls.Add(Me.LinesGrid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(920, 516)
        '
        'HiddenPicture
        '
        Me.HiddenPicture.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.HiddenPicture.Location = New System.Drawing.Point(384, 198)
        Me.HiddenPicture.Name = "PictureBox1"
        Me.HiddenPicture.Size = New System.Drawing.Size(27, 27)
        Me.HiddenPicture.TabIndex = 118
        Me.HiddenPicture.TabStop = False
        Me.HiddenPicture.Visible = False
        '
        'ExternalListingsButton
        '
        Me.ExternalListingsButton.CausesValidation = False
        Me.ExternalListingsButton.Cfg01_ControlEnlace = Nothing
        Me.ExternalListingsButton.Cfg02_TablaSQL = Nothing
        Me.ExternalListingsButton.Cfg03_ColumnasSQL = "*"
        Me.ExternalListingsButton.Cfg04_WhereSQL = ""
        Me.ExternalListingsButton.Cfg05_OrderBySQL = ""
        Me.ExternalListingsButton.Cfg06_Enlazado_A_Clave = False
        Me.ExternalListingsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalListingsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExternalListingsButton.Location = New System.Drawing.Point(306, 51)
        Me.ExternalListingsButton.Name = "BotonExternos"
        Me.ExternalListingsButton.Size = New System.Drawing.Size(134, 31)
        Me.ExternalListingsButton.TabIndex = 117
        Me.ExternalListingsButton.TabStop = False
        Me.ExternalListingsButton.Text = "Listados Externos"
        Me.ExternalListingsButton.UseVisualStyleBackColor = True
        '
        'SpecialListingsButton
        '
        Me.SpecialListingsButton.CausesValidation = False
        Me.SpecialListingsButton.Cfg01_ControlEnlace = Nothing
        Me.SpecialListingsButton.Cfg02_TablaSQL = Nothing
        Me.SpecialListingsButton.Cfg03_ColumnasSQL = "*"
        Me.SpecialListingsButton.Cfg04_WhereSQL = ""
        Me.SpecialListingsButton.Cfg05_OrderBySQL = ""
        Me.SpecialListingsButton.Cfg06_Enlazado_A_Clave = False
        Me.SpecialListingsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialListingsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SpecialListingsButton.Location = New System.Drawing.Point(306, 14)
        Me.SpecialListingsButton.Name = "BotonEspeciales"
        Me.SpecialListingsButton.Size = New System.Drawing.Size(134, 31)
        Me.SpecialListingsButton.TabIndex = 116
        Me.SpecialListingsButton.TabStop = False
        Me.SpecialListingsButton.Text = "Listados Especiales"
        Me.SpecialListingsButton.UseVisualStyleBackColor = True
        '
        'ManagementButton
        '
        Me.ManagementButton.CausesValidation = False
        Me.ManagementButton.Cfg01_ControlEnlace = Nothing
        Me.ManagementButton.Cfg02_TablaSQL = Nothing
        Me.ManagementButton.Cfg03_ColumnasSQL = "*"
        Me.ManagementButton.Cfg04_WhereSQL = ""
        Me.ManagementButton.Cfg05_OrderBySQL = ""
        Me.ManagementButton.Cfg06_Enlazado_A_Clave = False
        Me.ManagementButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManagementButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ManagementButton.Location = New System.Drawing.Point(166, 88)
        Me.ManagementButton.Name = "BotonGestion"
        Me.ManagementButton.Size = New System.Drawing.Size(134, 31)
        Me.ManagementButton.TabIndex = 115
        Me.ManagementButton.TabStop = False
        Me.ManagementButton.Text = "Gestión"
        Me.ManagementButton.UseVisualStyleBackColor = True
        '
        'TpvConfigButton
        '
        Me.TpvConfigButton.CausesValidation = False
        Me.TpvConfigButton.Cfg01_ControlEnlace = Nothing
        Me.TpvConfigButton.Cfg02_TablaSQL = Nothing
        Me.TpvConfigButton.Cfg03_ColumnasSQL = "*"
        Me.TpvConfigButton.Cfg04_WhereSQL = ""
        Me.TpvConfigButton.Cfg05_OrderBySQL = ""
        Me.TpvConfigButton.Cfg06_Enlazado_A_Clave = False
        Me.TpvConfigButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TpvConfigButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TpvConfigButton.Location = New System.Drawing.Point(166, 14)
        Me.TpvConfigButton.Name = "BotonConfiguracionTPV"
        Me.TpvConfigButton.Size = New System.Drawing.Size(134, 31)
        Me.TpvConfigButton.TabIndex = 114
        Me.TpvConfigButton.TabStop = False
        Me.TpvConfigButton.Text = "Configuración Tpv"
        Me.TpvConfigButton.UseVisualStyleBackColor = True
        '
        'SelectListingButton
        '
        Me.SelectListingButton.CausesValidation = False
        Me.SelectListingButton.Cfg01_ControlEnlace = Nothing
        Me.SelectListingButton.Cfg02_TablaSQL = Nothing
        Me.SelectListingButton.Cfg03_ColumnasSQL = "*"
        Me.SelectListingButton.Cfg04_WhereSQL = ""
        Me.SelectListingButton.Cfg05_OrderBySQL = ""
        Me.SelectListingButton.Cfg06_Enlazado_A_Clave = False
        Me.SelectListingButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectListingButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SelectListingButton.Location = New System.Drawing.Point(148, 205)
        Me.SelectListingButton.Name = "TraspasarLis"
        Me.SelectListingButton.Size = New System.Drawing.Size(152, 36)
        Me.SelectListingButton.TabIndex = 113
        Me.SelectListingButton.TabStop = False
        Me.SelectListingButton.Text = "Seleccionar Listado"
        Me.SelectListingButton.UseVisualStyleBackColor = True
        '
        'SectionsCombo
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColorDisabled = System.Drawing.Color.White
        Appearance7.FontData.BoldAsString = "False"
        Me.SectionsCombo.Appearance = Appearance7
        Me.SectionsCombo.AutoSize = False
        Me.SectionsCombo.BackColor = System.Drawing.Color.White
        Appearance24.FontData.BoldAsString = "True"
        Appearance24.FontData.Name = "Arial"
        Appearance24.FontData.SizeInPoints = 9.0!
        Me.SectionsCombo.ItemAppearance = Appearance24
        Me.SectionsCombo.Location = New System.Drawing.Point(26, 168)
        Me.SectionsCombo.Name = "Secciones"
        Me.SectionsCombo.Size = New System.Drawing.Size(419, 20)
        Me.SectionsCombo.TabIndex = 112
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Secciones"
        '
        'UtilitiesButton
        '
        Me.UtilitiesButton.CausesValidation = False
        Me.UtilitiesButton.Cfg01_ControlEnlace = Nothing
        Me.UtilitiesButton.Cfg02_TablaSQL = Nothing
        Me.UtilitiesButton.Cfg03_ColumnasSQL = "*"
        Me.UtilitiesButton.Cfg04_WhereSQL = ""
        Me.UtilitiesButton.Cfg05_OrderBySQL = ""
        Me.UtilitiesButton.Cfg06_Enlazado_A_Clave = False
        Me.UtilitiesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UtilitiesButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UtilitiesButton.Location = New System.Drawing.Point(166, 51)
        Me.UtilitiesButton.Name = "BotonUtilidades"
        Me.UtilitiesButton.Size = New System.Drawing.Size(134, 31)
        Me.UtilitiesButton.TabIndex = 109
        Me.UtilitiesButton.TabStop = False
        Me.UtilitiesButton.Text = "Utilidades"
        Me.UtilitiesButton.UseVisualStyleBackColor = True
        '
        'StocksButton
        '
        Me.StocksButton.CausesValidation = False
        Me.StocksButton.Cfg01_ControlEnlace = Nothing
        Me.StocksButton.Cfg02_TablaSQL = Nothing
        Me.StocksButton.Cfg03_ColumnasSQL = "*"
        Me.StocksButton.Cfg04_WhereSQL = ""
        Me.StocksButton.Cfg05_OrderBySQL = ""
        Me.StocksButton.Cfg06_Enlazado_A_Clave = False
        Me.StocksButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StocksButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StocksButton.Location = New System.Drawing.Point(26, 88)
        Me.StocksButton.Name = "BotonStocks"
        Me.StocksButton.Size = New System.Drawing.Size(134, 31)
        Me.StocksButton.TabIndex = 108
        Me.StocksButton.TabStop = False
        Me.StocksButton.Text = "Stocks"
        Me.StocksButton.UseVisualStyleBackColor = True
        '
        'InvoicesButton
        '
        Me.InvoicesButton.CausesValidation = False
        Me.InvoicesButton.Cfg01_ControlEnlace = Nothing
        Me.InvoicesButton.Cfg02_TablaSQL = Nothing
        Me.InvoicesButton.Cfg03_ColumnasSQL = "*"
        Me.InvoicesButton.Cfg04_WhereSQL = ""
        Me.InvoicesButton.Cfg05_OrderBySQL = ""
        Me.InvoicesButton.Cfg06_Enlazado_A_Clave = False
        Me.InvoicesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoicesButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InvoicesButton.Location = New System.Drawing.Point(306, 88)
        Me.InvoicesButton.Name = "BotonFacturacion"
        Me.InvoicesButton.Size = New System.Drawing.Size(134, 31)
        Me.InvoicesButton.TabIndex = 107
        Me.InvoicesButton.TabStop = False
        Me.InvoicesButton.Text = "Alba. y Facturas"
        Me.InvoicesButton.UseVisualStyleBackColor = True
        '
        'DepartmentsButton
        '
        Me.DepartmentsButton.CausesValidation = False
        Me.DepartmentsButton.Cfg01_ControlEnlace = Nothing
        Me.DepartmentsButton.Cfg02_TablaSQL = Nothing
        Me.DepartmentsButton.Cfg03_ColumnasSQL = "*"
        Me.DepartmentsButton.Cfg04_WhereSQL = ""
        Me.DepartmentsButton.Cfg05_OrderBySQL = ""
        Me.DepartmentsButton.Cfg06_Enlazado_A_Clave = False
        Me.DepartmentsButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentsButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DepartmentsButton.Location = New System.Drawing.Point(26, 51)
        Me.DepartmentsButton.Name = "BotonDepArt"
        Me.DepartmentsButton.Size = New System.Drawing.Size(134, 31)
        Me.DepartmentsButton.TabIndex = 106
        Me.DepartmentsButton.TabStop = False
        Me.DepartmentsButton.Text = "Depar. y Artículos"
        Me.DepartmentsButton.UseVisualStyleBackColor = True
        '
        'FilesButton
        '
        Me.FilesButton.CausesValidation = False
        Me.FilesButton.Cfg01_ControlEnlace = Nothing
        Me.FilesButton.Cfg02_TablaSQL = Nothing
        Me.FilesButton.Cfg03_ColumnasSQL = "*"
        Me.FilesButton.Cfg04_WhereSQL = ""
        Me.FilesButton.Cfg05_OrderBySQL = ""
        Me.FilesButton.Cfg06_Enlazado_A_Clave = False
        Me.FilesButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesButton.ForeColor = System.Drawing.Color.Black
        Me.FilesButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FilesButton.Location = New System.Drawing.Point(26, 14)
        Me.FilesButton.Name = "BotonFicheros"
        Me.FilesButton.Size = New System.Drawing.Size(134, 31)
        Me.FilesButton.TabIndex = 105
        Me.FilesButton.TabStop = False
        Me.FilesButton.Text = "Ficheros"
        Me.FilesButton.UseVisualStyleBackColor = True
        '
        'ListingsGrid
        '
        Me.ListingsGrid.ArribaAbajo = False
        Me.ListingsGrid.AsignarLayoutEdicion = False
        Me.ListingsGrid.AsignarLayoutLectura = True
        Me.ListingsGrid.BloquearEdicion = False
        Me.ListingsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance47.BackColor = System.Drawing.Color.Lavender
        Appearance47.BackColor2 = System.Drawing.Color.SlateGray
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 9.0!
        Appearance47.ForeColor = System.Drawing.Color.Black
        Appearance47.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ListingsGrid.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.ListingsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance48.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ListingsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance48
        Appearance1.BackColor = System.Drawing.Color.Lavender
        Appearance1.ForeColor = System.Drawing.Color.Black
        Me.ListingsGrid.DisplayLayout.Override.RowAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Me.ListingsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Me.ListingsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance3.BackColor = System.Drawing.Color.SlateGray
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 9.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Me.ListingsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance3
        Me.ListingsGrid.Location = New System.Drawing.Point(468, 14)
        Me.ListingsGrid.Name = "GridLis"
        Me.ListingsGrid.Size = New System.Drawing.Size(448, 236)
        Me.ListingsGrid.TabIndex = 89
        '
        'LinesGrid
        '
        Me.LinesGrid.ArribaAbajo = False
        Me.LinesGrid.AsignarLayoutEdicion = False
        Me.LinesGrid.AsignarLayoutLectura = True
        Me.LinesGrid.BloquearEdicion = False
        Me.LinesGrid.DataSource = Me.LinesBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5})
        Me.LinesGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LinesGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance4.BackColor = System.Drawing.Color.Lavender
        Appearance4.BackColor2 = System.Drawing.Color.SlateGray
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.Name = "Arial"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.LinesGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.LinesGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LinesGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance10.BackColor = System.Drawing.Color.Lavender
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.LinesGrid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.LinesGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.LinesGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.LinesGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.LinesGrid.Location = New System.Drawing.Point(5, 265)
        Me.LinesGrid.Name = "Grid"
        Me.LinesGrid.Size = New System.Drawing.Size(911, 244)
        Me.LinesGrid.TabIndex = 0
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Perfil_Listados_Lineas_Perfil_Listados_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Perfil_Listados_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ProfileDataSet
        '
        'ProfileDataSet
        '
        Me.ProfileDataSet.DataSetName = "DsPerfilListados"
        Me.ProfileDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainTabs
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance6
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.Appearance = Appearance11
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.MainTabs.ClientAreaAppearance = Appearance13
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabs.Location = New System.Drawing.Point(12, 125)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(924, 542)
        Me.MainTabs.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(920, 516)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PassWord)
        Me.Panel1.Controls.Add(Me.Activar_PassWord)
        Me.Panel1.Controls.Add(Me.LblDescripcion)
        Me.Panel1.Controls.Add(Me.CodigoBuscar)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Controls.Add(Me.Descripcion)
        Me.Panel1.Controls.Add(Me.Codigo)
        Me.Panel1.Location = New System.Drawing.Point(12, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 69)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(772, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Password"
        '
        'PassWord
        '
        Me.PassWord.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "PassWord", True))
        Me.PassWord.Location = New System.Drawing.Point(845, 27)
        Me.PassWord.Name = "PassWord"
        Me.PassWord.Size = New System.Drawing.Size(60, 22)
        Me.PassWord.TabIndex = 90
        '
        'Activar_PassWord
        '
        Appearance12.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 9.0!
        Me.Activar_PassWord.Appearance = Appearance12
        Me.Activar_PassWord.BackColor = System.Drawing.Color.Transparent
        Me.Activar_PassWord.BitAsociado = 0
        Me.Activar_PassWord.BloquearEdicion = False
        Me.Activar_PassWord.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Activar_PassWord.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.HeaderBindingSource, "Activar_PassWord", True))
        Me.Activar_PassWord.Location = New System.Drawing.Point(624, 27)
        Me.Activar_PassWord.Name = "Activar_PassWord"
        Me.Activar_PassWord.Size = New System.Drawing.Size(128, 20)
        Me.Activar_PassWord.TabIndex = 89
        Me.Activar_PassWord.Text = "Activar Password"
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(191, 27)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 88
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(138, 24)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 87
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(18, 26)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 86
        Me.LblCodigo.Text = "Código"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(287, 26)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(321, 22)
        Me.Descripcion.TabIndex = 3
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(71, 23)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(61, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'FormConfigPerfilListados
        '
        Me.ClientSize = New System.Drawing.Size(942, 679)
        Me.Name = "FormConfigPerfilListados"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.HiddenPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SectionsCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListingsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfileDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PassWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfileDataSet As CapaDatos.DsPerfilListados
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Label
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As BindingSource
    Friend WithEvents ListingsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Label1 As Label
    Friend WithEvents UtilitiesButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents StocksButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents InvoicesButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents DepartmentsButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FilesButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SectionsCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents SelectListingButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TpvConfigButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ManagementButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents ExternalListingsButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SpecialListingsButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PassWord As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Activar_PassWord As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Label2 As Label
    Friend WithEvents HiddenPicture As PictureBox
End Class
