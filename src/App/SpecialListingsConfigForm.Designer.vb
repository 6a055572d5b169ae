<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SpecialListingsConfigForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim Codigo_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim Linea_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim Titulo_Listado_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Titulo_Listado")
        Dim Nombre_Listado_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Listado")
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Grid = New CapaUtil.TellaNoGrid()
        Me.LinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeadersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigListadosEspeciales()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TellaNoToolStrip1 = New CapaUtil.TellaNoToolStrip()
        Me.BorrarSalir = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TellaNoToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TellaNoToolStrip1)
        Me.PanelPpal.Controls.Add(Me.Codigo)
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(782, 556)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Codigo, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.TellaNoToolStrip1, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.Grid)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(757, 443)
        '
        'Grid
        '
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = True
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.LinesBindingSource
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Appearance = appearance1
        Codigo_Column.Header.VisiblePosition = 0
        Linea_Column.Header.VisiblePosition = 1
        Titulo_Listado_Column.Header.VisiblePosition = 2
        Nombre_Listado_Column.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {Codigo_Column, Linea_Column, Titulo_Listado_Column, Nombre_Listado_Column})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        appearance4.ForeColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = appearance4
        appearance3.BackColor = System.Drawing.Color.White
        appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.Grid.DisplayLayout.Override.FixedRowAppearance = appearance3
        appearance11.BackColor = System.Drawing.Color.White
        appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.Grid.DisplayLayout.Override.HeaderAppearance = appearance11
        appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = appearance12
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAppearance = appearance13
        appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowSelectorAppearance = appearance14
        appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        UltraScrollBarLook3.Appearance = appearance15
        appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        UltraScrollBarLook3.ThumbAppearance = appearance17
        appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraScrollBarLook3.TrackAppearance = appearance18
        Me.Grid.DisplayLayout.ScrollBarLook = UltraScrollBarLook3
        Me.Grid.Location = New System.Drawing.Point(10, 38)
        Me.Grid.Name = "GridLineas_Listados"
        Me.Grid.Size = New System.Drawing.Size(734, 382)
        Me.Grid.TabIndex = 0
        '
        'LinesBindingSource
        '
        Me.LinesBindingSource.DataMember = "Cabecera_Listados_Lineas_Listados"
        Me.LinesBindingSource.DataSource = Me.HeadersBindingSource
        '
        'HeadersBindingSource
        '
        Me.HeadersBindingSource.DataMember = "Cabecera_Listados"
        Me.HeadersBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigListadosEspeciales"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl
        '
        appearance63.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = appearance63
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        appearance1_1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance1_1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance1_1.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance1_1.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance1_1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = appearance1_1
        appearance53.BackColor = System.Drawing.Color.White
        appearance53.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance53.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance53.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance53.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = appearance53
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(9, 50)
        Me.TabControl.Name = "TellaNoPestanya1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(761, 469)
        Me.TabControl.TabIndex = 31
        UltraTab13.TabPage = Me.UltraTabPageControl1
        UltraTab13.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab13})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(757, 443)
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HeadersBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(1200, 43)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(100, 22)
        Me.Codigo.TabIndex = 33
        Me.Codigo.Value = Nothing
        '
        'TellaNoToolStrip1
        '
        Me.TellaNoToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.TellaNoToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TellaNoToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TellaNoToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TellaNoToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BorrarSalir})
        Me.TellaNoToolStrip1.Location = New System.Drawing.Point(0, 531)
        Me.TellaNoToolStrip1.Name = "TellaNoToolStrip1"
        Me.TellaNoToolStrip1.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.TellaNoToolStrip1.Size = New System.Drawing.Size(782, 25)
        Me.TellaNoToolStrip1.TabIndex = 34
        Me.TellaNoToolStrip1.Text = "TellaNoToolStrip1"
        '
        'BorrarSalir
        '
        Me.BorrarSalir.Image = My.Resources.Resources.Image06
        Me.BorrarSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BorrarSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BorrarSalir.Name = "BorrarSalir"
        Me.BorrarSalir.Size = New System.Drawing.Size(172, 22)
        Me.BorrarSalir.Text = "Borrar Configuración y Salir"
        '
        'SpecialListingsConfigForm
        '
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Name = "FormConfigListadosEspeciales"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TellaNoToolStrip1.ResumeLayout(False)
        Me.TellaNoToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeadersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigListadosEspeciales
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TellaNoToolStrip1 As CapaUtil.TellaNoToolStrip
    Friend WithEvents BorrarSalir As System.Windows.Forms.ToolStripButton
End Class
