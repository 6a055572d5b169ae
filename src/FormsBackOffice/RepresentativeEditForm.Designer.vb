<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepresentativeEditForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Observaciones As CapaUtil.TellaNoEditorTexto
    Friend WithEvents RepresentativeBindings As System.Windows.Forms.BindingSource
    Friend WithEvents RepresentativeDataSet As CapaDatos_Gestion.DsRepresentantes
    Friend WithEvents Retencion As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Comision As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Nif As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono2 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Telefono1 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Poblacion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Direccion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Nombre As CapaUtil.TellaNoEditorTexto
    Friend WithEvents PopulationMaintenanceButton As CapaUtil.TellaNoBotonMto
    Friend WithEvents PostalCodeSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ArticleBindings As System.Windows.Forms.BindingSource
    Friend WithEvents FamilyBindings As System.Windows.Forms.BindingSource
    Friend WithEvents ObservacionesLabel As System.Windows.Forms.Label
    Friend WithEvents RetencionLabel As System.Windows.Forms.Label
    Friend WithEvents ComisionLabel As System.Windows.Forms.Label
    Friend WithEvents NifLabel As System.Windows.Forms.Label
    Friend WithEvents Telefono2Label As System.Windows.Forms.Label
    Friend WithEvents Telefono1Label As System.Windows.Forms.Label
    Friend WithEvents PoblacionLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_PostalLabel As System.Windows.Forms.Label
    Friend WithEvents DireccionLabel As System.Windows.Forms.Label
    Friend WithEvents NombreLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Codigo_Postal As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents FamilyCommissionGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ArticleCommissionGrid As CapaUtil.TellaNoGrid

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Familia")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Tarifa", 1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente", 2)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Tarifa", 1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente", 2)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PopulationMaintenanceButton = New CapaUtil.TellaNoBotonMto
        Me.PostalCodeSearchButton = New CapaUtil.TellaNoBotonBuscador
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.ObservacionesLabel = New System.Windows.Forms.Label
        Me.Observaciones = New CapaUtil.TellaNoEditorTexto
        Me.RepresentativeBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepresentativeDataSet = New CapaDatos_Gestion.DsRepresentantes
        Me.RetencionLabel = New System.Windows.Forms.Label
        Me.Retencion = New CapaUtil.TellaNoEditorNumerico
        Me.ComisionLabel = New System.Windows.Forms.Label
        Me.Comision = New CapaUtil.TellaNoEditorNumerico
        Me.NifLabel = New System.Windows.Forms.Label
        Me.Nif = New CapaUtil.TellaNoEditorTexto
        Me.Telefono2Label = New System.Windows.Forms.Label
        Me.Telefono2 = New CapaUtil.TellaNoEditorTexto
        Me.Telefono1Label = New System.Windows.Forms.Label
        Me.Telefono1 = New CapaUtil.TellaNoEditorTexto
        Me.PoblacionLabel = New System.Windows.Forms.Label
        Me.Poblacion = New CapaUtil.TellaNoEditorTexto
        Me.Codigo_PostalLabel = New System.Windows.Forms.Label
        Me.DireccionLabel = New System.Windows.Forms.Label
        Me.Direccion = New CapaUtil.TellaNoEditorTexto
        Me.NombreLabel = New System.Windows.Forms.Label
        Me.Nombre = New CapaUtil.TellaNoEditorTexto
        Me.CodigoLabel = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.FamilyCommissionGrid = New CapaUtil.TellaNoGrid
        Me.FamilyBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ArticleCommissionGrid = New CapaUtil.TellaNoGrid
        Me.ArticleBindings = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabs = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Codigo_Postal = New CapaUtil.TellaNoEditorTexto
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepresentativeBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepresentativeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Retencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comision, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.FamilyCommissionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleCommissionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArticleBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabs.SuspendLayout()
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabs)
        Me.PanelPpal.Size = New System.Drawing.Size(880, 506)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabs, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox1)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(854, 420)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Codigo)
        Me.GroupBox1.Controls.Add(Me.Codigo_Postal)
        Me.GroupBox1.Controls.Add(Me.PopulationMaintenanceButton)
        Me.GroupBox1.Controls.Add(Me.PostalCodeSearchButton)
        Me.GroupBox1.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox1.Controls.Add(Me.ObservacionesLabel)
        Me.GroupBox1.Controls.Add(Me.Observaciones)
        Me.GroupBox1.Controls.Add(Me.RetencionLabel)
        Me.GroupBox1.Controls.Add(Me.Retencion)
        Me.GroupBox1.Controls.Add(Me.ComisionLabel)
        Me.GroupBox1.Controls.Add(Me.Comision)
        Me.GroupBox1.Controls.Add(Me.NifLabel)
        Me.GroupBox1.Controls.Add(Me.Nif)
        Me.GroupBox1.Controls.Add(Me.Telefono2Label)
        Me.GroupBox1.Controls.Add(Me.Telefono2)
        Me.GroupBox1.Controls.Add(Me.Telefono1Label)
        Me.GroupBox1.Controls.Add(Me.Telefono1)
        Me.GroupBox1.Controls.Add(Me.PoblacionLabel)
        Me.GroupBox1.Controls.Add(Me.Poblacion)
        Me.GroupBox1.Controls.Add(Me.Codigo_PostalLabel)
        Me.GroupBox1.Controls.Add(Me.DireccionLabel)
        Me.GroupBox1.Controls.Add(Me.Direccion)
        Me.GroupBox1.Controls.Add(Me.NombreLabel)
        Me.GroupBox1.Controls.Add(Me.Nombre)
        Me.GroupBox1.Controls.Add(Me.CodigoLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(58, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(737, 341)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'PopulationMaintenanceButton
        '
        Me.PopulationMaintenanceButton.CausesValidation = False
        Me.PopulationMaintenanceButton.Cfg01_ControlEnlace = Nothing
        Me.PopulationMaintenanceButton.Cfg02_FormMto = Nothing
        Me.PopulationMaintenanceButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopulationMaintenanceButton.Location = New System.Drawing.Point(353, 110)
        Me.PopulationMaintenanceButton.Name = "MtoPoblaciones"
        Me.PopulationMaintenanceButton.Size = New System.Drawing.Size(35, 20)
        Me.PopulationMaintenanceButton.TabIndex = 401
        Me.PopulationMaintenanceButton.TabStop = False
        Me.PopulationMaintenanceButton.Text = ">>"
        Me.PopulationMaintenanceButton.UseVisualStyleBackColor = True
        '
        'PostalCodeSearchButton
        '
        Me.PostalCodeSearchButton.CausesValidation = False
        Me.PostalCodeSearchButton.Cfg01_ControlEnlace = Nothing
        Me.PostalCodeSearchButton.Cfg02_TablaSQL = Nothing
        Me.PostalCodeSearchButton.Cfg03_ColumnasSQL = "*"
        Me.PostalCodeSearchButton.Cfg04_WhereSQL = ""
        Me.PostalCodeSearchButton.Cfg05_OrderBySQL = ""
        Me.PostalCodeSearchButton.Cfg06_Enlazado_A_Clave = False
        Me.PostalCodeSearchButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostalCodeSearchButton.Location = New System.Drawing.Point(312, 110)
        Me.PostalCodeSearchButton.Name = "CPBuscar"
        Me.PostalCodeSearchButton.Size = New System.Drawing.Size(35, 20)
        Me.PostalCodeSearchButton.TabIndex = 400
        Me.PostalCodeSearchButton.TabStop = False
        Me.PostalCodeSearchButton.Text = "..."
        Me.PostalCodeSearchButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PostalCodeSearchButton.UseVisualStyleBackColor = True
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(284, 29)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 399
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'ObservacionesLabel
        '
        Me.ObservacionesLabel.AutoSize = True
        Me.ObservacionesLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacionesLabel.Location = New System.Drawing.Point(60, 246)
        Me.ObservacionesLabel.Name = "ObservacionesLabel"
        Me.ObservacionesLabel.Size = New System.Drawing.Size(93, 15)
        Me.ObservacionesLabel.TabIndex = 20
        Me.ObservacionesLabel.Text = "Observaciones"
        '
        'Observaciones
        '
        Me.Observaciones.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Observaciones", True))
        Me.Observaciones.Location = New System.Drawing.Point(206, 245)
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Size = New System.Drawing.Size(471, 74)
        Me.Observaciones.TabIndex = 21
        '
        'RepresentativeBindings
        '
        Me.RepresentativeBindings.DataMember = "Representantes"
        Me.RepresentativeBindings.DataSource = Me.RepresentativeDataSet
        '
        'RepresentativeDataSet
        '
        Me.RepresentativeDataSet.DataSetName = "DsRepresentantes"
        Me.RepresentativeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RetencionLabel
        '
        Me.RetencionLabel.AutoSize = True
        Me.RetencionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetencionLabel.Location = New System.Drawing.Point(444, 221)
        Me.RetencionLabel.Name = "RetencionLabel"
        Me.RetencionLabel.Size = New System.Drawing.Size(76, 15)
        Me.RetencionLabel.TabIndex = 18
        Me.RetencionLabel.Text = "% Retención"
        '
        'Retencion
        '
        Me.Retencion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Retencion", True))
        Me.Retencion.Location = New System.Drawing.Point(526, 218)
        Me.Retencion.Name = "Retencion"
        Me.Retencion.Size = New System.Drawing.Size(50, 22)
        Me.Retencion.TabIndex = 19
        Me.Retencion.Value = Nothing
        '
        'ComisionLabel
        '
        Me.ComisionLabel.AutoSize = True
        Me.ComisionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComisionLabel.Location = New System.Drawing.Point(60, 221)
        Me.ComisionLabel.Name = "ComisionLabel"
        Me.ComisionLabel.Size = New System.Drawing.Size(116, 15)
        Me.ComisionLabel.TabIndex = 16
        Me.ComisionLabel.Text = "Tipo Comisión (0-5)"
        '
        'Comision
        '
        Me.Comision.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Comision", True))
        Me.Comision.Location = New System.Drawing.Point(206, 218)
        Me.Comision.Name = "Comision"
        Me.Comision.Size = New System.Drawing.Size(50, 22)
        Me.Comision.TabIndex = 17
        Me.Comision.Value = Nothing
        '
        'NifLabel
        '
        Me.NifLabel.AutoSize = True
        Me.NifLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifLabel.Location = New System.Drawing.Point(60, 193)
        Me.NifLabel.Name = "NifLabel"
        Me.NifLabel.Size = New System.Drawing.Size(32, 15)
        Me.NifLabel.TabIndex = 14
        Me.NifLabel.Text = "N.I.F."
        '
        'Nif
        '
        Me.Nif.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Nif", True))
        Me.Nif.Location = New System.Drawing.Point(206, 191)
        Me.Nif.Name = "Nif"
        Me.Nif.Size = New System.Drawing.Size(151, 22)
        Me.Nif.TabIndex = 15
        '
        'Telefono2Label
        '
        Me.Telefono2Label.AutoSize = True
        Me.Telefono2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono2Label.Location = New System.Drawing.Point(444, 166)
        Me.Telefono2Label.Name = "Telefono2Label"
        Me.Telefono2Label.Size = New System.Drawing.Size(64, 15)
        Me.Telefono2Label.TabIndex = 12
        Me.Telefono2Label.Text = "Telélono 2"
        '
        'Telefono2
        '
        Me.Telefono2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Telefono2", True))
        Me.Telefono2.Location = New System.Drawing.Point(526, 164)
        Me.Telefono2.Name = "Telefono2"
        Me.Telefono2.Size = New System.Drawing.Size(151, 22)
        Me.Telefono2.TabIndex = 13
        '
        'Telefono1Label
        '
        Me.Telefono1Label.AutoSize = True
        Me.Telefono1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telefono1Label.Location = New System.Drawing.Point(60, 166)
        Me.Telefono1Label.Name = "Telefono1Label"
        Me.Telefono1Label.Size = New System.Drawing.Size(65, 15)
        Me.Telefono1Label.TabIndex = 10
        Me.Telefono1Label.Text = "Teléfono 1"
        '
        'Telefono1
        '
        Me.Telefono1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Telefono1", True))
        Me.Telefono1.Location = New System.Drawing.Point(206, 164)
        Me.Telefono1.Name = "Telefono1"
        Me.Telefono1.Size = New System.Drawing.Size(151, 22)
        Me.Telefono1.TabIndex = 11
        '
        'PoblacionLabel
        '
        Me.PoblacionLabel.AutoSize = True
        Me.PoblacionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoblacionLabel.Location = New System.Drawing.Point(60, 139)
        Me.PoblacionLabel.Name = "PoblacionLabel"
        Me.PoblacionLabel.Size = New System.Drawing.Size(63, 15)
        Me.PoblacionLabel.TabIndex = 8
        Me.PoblacionLabel.Text = "Población"
        '
        'Poblacion
        '
        Me.Poblacion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Poblacion", True))
        Me.Poblacion.Location = New System.Drawing.Point(206, 137)
        Me.Poblacion.Name = "Poblacion"
        Me.Poblacion.Size = New System.Drawing.Size(471, 22)
        Me.Poblacion.TabIndex = 9
        '
        'Codigo_PostalLabel
        '
        Me.Codigo_PostalLabel.AutoSize = True
        Me.Codigo_PostalLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_PostalLabel.Location = New System.Drawing.Point(60, 112)
        Me.Codigo_PostalLabel.Name = "Codigo_PostalLabel"
        Me.Codigo_PostalLabel.Size = New System.Drawing.Size(85, 15)
        Me.Codigo_PostalLabel.TabIndex = 6
        Me.Codigo_PostalLabel.Text = "Código Postal"
        '
        'DireccionLabel
        '
        Me.DireccionLabel.AutoSize = True
        Me.DireccionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionLabel.Location = New System.Drawing.Point(60, 85)
        Me.DireccionLabel.Name = "DireccionLabel"
        Me.DireccionLabel.Size = New System.Drawing.Size(61, 15)
        Me.DireccionLabel.TabIndex = 4
        Me.DireccionLabel.Text = "Dirección"
        '
        'Direccion
        '
        Me.Direccion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Direccion", True))
        Me.Direccion.Location = New System.Drawing.Point(206, 83)
        Me.Direccion.Name = "Direccion"
        Me.Direccion.Size = New System.Drawing.Size(471, 22)
        Me.Direccion.TabIndex = 5
        '
        'NombreLabel
        '
        Me.NombreLabel.AutoSize = True
        Me.NombreLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreLabel.Location = New System.Drawing.Point(60, 58)
        Me.NombreLabel.Name = "NombreLabel"
        Me.NombreLabel.Size = New System.Drawing.Size(52, 15)
        Me.NombreLabel.TabIndex = 2
        Me.NombreLabel.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Nombre", True))
        Me.Nombre.Location = New System.Drawing.Point(206, 56)
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(471, 22)
        Me.Nombre.TabIndex = 3
        '
        'CodigoLabel
        '
        Me.CodigoLabel.AutoSize = True
        Me.CodigoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodigoLabel.Location = New System.Drawing.Point(60, 32)
        Me.CodigoLabel.Name = "CodigoLabel"
        Me.CodigoLabel.Size = New System.Drawing.Size(46, 15)
        Me.CodigoLabel.TabIndex = 0
        Me.CodigoLabel.Text = "Código"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.FamilyCommissionGrid)
        Me.UltraTabPageControl2.Controls.Add(Me.Label2)
        Me.UltraTabPageControl2.Controls.Add(Me.Label1)
        Me.UltraTabPageControl2.Controls.Add(Me.ArticleCommissionGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(854, 420)
        '
        'FamilyCommissionGrid
        '
        Me.FamilyCommissionGrid.ArribaAbajo = False
        Me.FamilyCommissionGrid.AsignarLayoutEdicion = True
        Me.FamilyCommissionGrid.AsignarLayoutLectura = False
        Me.FamilyCommissionGrid.BloquearEdicion = False
        Me.FamilyCommissionGrid.DataSource = Me.FamilyBindings
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FamilyCommissionGrid.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn7.Header.VisiblePosition = 3
        UltraGridColumn8.Header.VisiblePosition = 5
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.FamilyCommissionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.FamilyCommissionGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.FamilyCommissionGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.FamilyCommissionGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.FamilyCommissionGrid.DisplayLayout.Override.FixedRowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.FamilyCommissionGrid.DisplayLayout.Override.HeaderAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.FamilyCommissionGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FamilyCommissionGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FamilyCommissionGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance18
        Me.FamilyCommissionGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.FamilyCommissionGrid.Location = New System.Drawing.Point(12, 266)
        Me.FamilyCommissionGrid.Name = "GridRepresentantes_Comision_Familias"
        Me.FamilyCommissionGrid.Size = New System.Drawing.Size(825, 139)
        Me.FamilyCommissionGrid.TabIndex = 3
        '
        'FamilyBindings
        '
        Me.FamilyBindings.DataMember = "FK_Representantes_Comision_Familias_Representantes"
        Me.FamilyBindings.DataSource = Me.RepresentativeBindings
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Comisión por Artículos"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Comisión por Familias"
        '
        'ArticleCommissionGrid
        '
        Me.ArticleCommissionGrid.ArribaAbajo = False
        Me.ArticleCommissionGrid.AsignarLayoutEdicion = True
        Me.ArticleCommissionGrid.AsignarLayoutLectura = False
        Me.ArticleCommissionGrid.BloquearEdicion = False
        Me.ArticleCommissionGrid.DataSource = Me.ArticleBindings
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleCommissionGrid.DisplayLayout.Appearance = Appearance10
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn14.Header.VisiblePosition = 6
        UltraGridColumn15.Header.VisiblePosition = 7
        UltraGridColumn16.Header.VisiblePosition = 3
        UltraGridColumn17.Header.VisiblePosition = 5
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.ArticleCommissionGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ArticleCommissionGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ArticleCommissionGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.ArticleCommissionGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticleCommissionGrid.DisplayLayout.Override.FixedRowAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ArticleCommissionGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ArticleCommissionGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleCommissionGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ArticleCommissionGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance20
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance22
        Me.ArticleCommissionGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.ArticleCommissionGrid.Location = New System.Drawing.Point(12, 31)
        Me.ArticleCommissionGrid.Name = "GridRepresentantes_Comision_Articulos"
        Me.ArticleCommissionGrid.Size = New System.Drawing.Size(825, 210)
        Me.ArticleCommissionGrid.TabIndex = 0
        '
        'ArticleBindings
        '
        Me.ArticleBindings.DataMember = "FK_Representantes_Comision_Articulos_Representantes"
        Me.ArticleBindings.DataSource = Me.RepresentativeBindings
        '
        'MainTabs
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Me.MainTabs.ActiveTabAppearance = Appearance23
        Me.MainTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.Appearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.White
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.MainTabs.ClientAreaAppearance = Appearance25
        Me.MainTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabs.Controls.Add(Me.GeneralTabPage)
        Me.MainTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabs.Location = New System.Drawing.Point(12, 50)
        Me.MainTabs.Name = "TellaNoPestanya1"
        Me.MainTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabs.Size = New System.Drawing.Size(858, 446)
        Me.MainTabs.TabIndex = 30
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Comisiones"
        Me.MainTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabs.TabStop = False
        Me.MainTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(854, 420)
        '
        'Codigo_Postal
        '
        Me.Codigo_Postal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Codigo_Postal", True))
        Me.Codigo_Postal.Location = New System.Drawing.Point(206, 109)
        Me.Codigo_Postal.Name = "Codigo_Postal"
        Me.Codigo_Postal.Size = New System.Drawing.Size(100, 22)
        Me.Codigo_Postal.TabIndex = 402
        '
        'Codigo
        '
        Me.Codigo.AutoSize = False
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RepresentativeBindings, "Codigo", True))
        Me.Codigo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Codigo.Location = New System.Drawing.Point(206, 29)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(67, 21)
        Me.Codigo.TabIndex = 453
        Me.Codigo.Value = Nothing
        '
        'RepresentativeEditForm
        '
        Me.ClientSize = New System.Drawing.Size(880, 506)
        Me.Name = "FormRepresentantes"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Observaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepresentativeBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepresentativeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Retencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telefono1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Poblacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nombre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.FamilyCommissionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleCommissionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArticleBindings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabs.ResumeLayout(False)
        CType(Me.Codigo_Postal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
