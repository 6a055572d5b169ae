Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportProfileConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Titulo_Informe")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Informe")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.ReportProfilesDataSet = New CapaDatos.DsConfigPerfilesInformes()
        Me.HeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportProfilesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(777, 556)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.CodigoBuscar)
        Me.UltraTabPageControl1.Controls.Add(Me.LblCodigo)
        Me.UltraTabPageControl1.Controls.Add(Me.Codigo)
        Me.UltraTabPageControl1.Controls.Add(Me.LblDescripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Descripcion)
        Me.UltraTabPageControl1.Controls.Add(Me.Grid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(753, 468)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LinesBindingSource
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = Appearance7
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn16.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn15, UltraGridColumn16})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance43.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance39.BackColor = System.Drawing.Color.White
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance39
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = Appearance11
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.Appearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance14
        Me.Grid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.Grid.Location = New System.Drawing.Point(10, 67)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(734, 378)
        Me.Grid.TabIndex = 0
        '
        'TabControl
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance15
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance16.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance16.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance17.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance17
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(9, 50)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(757, 494)
        Me.TabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(753, 468)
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(144, 20)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 85
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.BackColor = System.Drawing.Color.Transparent
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(31, 24)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 81
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(83, 20)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(55, 22)
        Me.Codigo.TabIndex = 82
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.BackColor = System.Drawing.Color.Transparent
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(203, 24)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 83
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeaderBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(312, 20)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(415, 22)
        Me.Descripcion.TabIndex = 84
        '
        'ReportProfilesDataSet
        '
        Me.ReportProfilesDataSet.DataSetName = "DsConfigPerfilesInformes"
        Me.ReportProfilesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeaderBindingSource
        '
        Me.HeaderBindingSource.DataMember = "PerfilInformes_Cabecera"
        Me.HeaderBindingSource.DataSource = Me.ReportProfilesDataSet
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "FK_PerfilInformes_Lineas_PerfilInformes_Cabecera"
        Me.LinesBindingSource.DataSource = Me.HeaderBindingSource
        '
        'ReportProfileConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(777, 556)
        Me.Name = "FormConfigPerfilesInformes"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportProfilesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ReportProfilesDataSet As CapaDatos.DsConfigPerfilesInformes
    Friend WithEvents HeaderBindingSource As BindingSource
    Friend WithEvents LinesBindingSource As BindingSource
End Class
