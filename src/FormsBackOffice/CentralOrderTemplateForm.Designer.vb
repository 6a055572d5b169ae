<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CentralOrderTemplateForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Coeficiente")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coeficiente")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uds")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.GeneralDataTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UG = New CapaUtil.TellaNoGrid
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplatesDataSet = New CapaDatos_Stocks.DsPlantillasPedCentral
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CodigoTellaNoEditorNumerico = New CapaUtil.TellaNoEditorNumerico
        Me.NameTextEditor = New CapaUtil.TellaNoEditorTexto
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.GeneralDataTabPage.SuspendLayout()
        CType(Me.UG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TemplatesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(677, 473)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'GeneralDataTabPage
        '
        Me.GeneralDataTabPage.Controls.Add(Me.UG)
        Me.GeneralDataTabPage.Controls.Add(Me.GroupBox2)
        Me.GeneralDataTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralDataTabPage.Name = "UltraTabPageControl1"
        Me.GeneralDataTabPage.Size = New System.Drawing.Size(656, 388)
        '
        'UG
        '
        Me.UG.ArribaAbajo = False
        Me.UG.AsignarLayoutEdicion = True
        Me.UG.AsignarLayoutLectura = False
        Me.UG.BloquearEdicion = False
        Me.UG.DataSource = Me.LinesBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 39
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 36
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 112
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 283
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.UG.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UG.DisplayLayout.MaxColScrollRegions = 1
        Me.UG.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.UG.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UG.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UG.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.UG.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.UG.Location = New System.Drawing.Point(10, 127)
        Me.UG.Name = "UG"
        Me.UG.Size = New System.Drawing.Size(636, 254)
        Me.UG.TabIndex = 1
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_Plantillas_PedCentral_Lineas_Plantillas_PedCentral_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "Plantillas_PedCentral_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.TemplatesDataSet
        '
        'TemplatesDataSet
        '
        Me.TemplatesDataSet.DataSetName = "DsPlantillasPedCentral"
        Me.TemplatesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CodigoTellaNoEditorNumerico)
        Me.GroupBox2.Controls.Add(Me.NameTextEditor)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(636, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'CodigoTellaNoEditorNumerico
        '
        Me.CodigoTellaNoEditorNumerico.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.CodigoTellaNoEditorNumerico.Location = New System.Drawing.Point(94, 19)
        Me.CodigoTellaNoEditorNumerico.Name = "CodigoTellaNoEditorNumerico"
        Me.CodigoTellaNoEditorNumerico.Size = New System.Drawing.Size(100, 22)
        Me.CodigoTellaNoEditorNumerico.TabIndex = 31
        Me.CodigoTellaNoEditorNumerico.Value = Nothing
        '
        'NameTextEditor
        '
        Me.NameTextEditor.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Nombre", True))
        Me.NameTextEditor.Location = New System.Drawing.Point(94, 60)
        Me.NameTextEditor.Name = "NombreTellaNoEditorTexto"
        Me.NameTextEditor.Size = New System.Drawing.Size(432, 22)
        Me.NameTextEditor.TabIndex = 33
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(200, 19)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(25, 22)
        Me.CodigoBuscar.TabIndex = 400
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Nombre"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Código"
        '
        'TabControl
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance11
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance13
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.GeneralDataTabPage)
        Me.TabControl.Location = New System.Drawing.Point(9, 49)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(660, 414)
        Me.TabControl.TabIndex = 37
        UltraTab1.TabPage = Me.GeneralDataTabPage
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(656, 388)
        '
        'FormPlantillasPedCentral
        '
        Me.ClientSize = New System.Drawing.Size(677, 473)
        Me.Name = "FormPlantillasPedCentral"
        Me.Text = "PLANTILLAS DE PEDIDOS A CENTRAL"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralDataTabPage.ResumeLayout(False)
        CType(Me.UG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TemplatesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CodigoTellaNoEditorNumerico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TemplatesDataSet As CapaDatos_Stocks.DsPlantillasPedCentral
    Friend WithEvents HeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodigoTellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents NameTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralDataTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UG As CapaUtil.TellaNoGrid
End Class
