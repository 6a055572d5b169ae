<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShiftForm
    Inherits CapaUtil.zFormBase

#Region "Variables del diseñador de Windows Forms"

    Private components As System.ComponentModel.IContainer

#End Region

#Region "Código generado por el Diseñador de Windows Forms "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impresora_Cajon")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion", 0)
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim scrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.ShiftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShiftDataSet = New CapaDatos.DsTurnos()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DrawersGrid = New CapaUtil.TellaNoGrid()
        Me.DrawerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout
        Me.UltraTabPageControl1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        CType(Me.Codigo,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ShiftBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ShiftDataSet,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Descripcion,System.ComponentModel.ISupportInitialize).BeginInit
        Me.UltraTabPageControl2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        CType(Me.DrawersGrid,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DrawerBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.MainTabControl,System.ComponentModel.ISupportInitialize).BeginInit
        Me.MainTabControl.SuspendLayout
        Me.SuspendLayout
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(705, 369)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(679, 282)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 45)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(648, 187)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = false
        '
        'CodigoBuscar
        '
        Me.CodigoBuscar.CausesValidation = false
        Me.CodigoBuscar.Cfg01_ControlEnlace = Nothing
        Me.CodigoBuscar.Cfg02_TablaSQL = Nothing
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "*"
        Me.CodigoBuscar.Cfg04_WhereSQL = ""
        Me.CodigoBuscar.Cfg05_OrderBySQL = ""
        Me.CodigoBuscar.Cfg06_Enlazado_A_Clave = false
        Me.CodigoBuscar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.CodigoBuscar.Location = New System.Drawing.Point(194, 64)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 79
        Me.CodigoBuscar.TabStop = false
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = true
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = true
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(57, 69)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShiftBindingSource, "Codigo", true))
        Me.Codigo.Location = New System.Drawing.Point(141, 64)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(47, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'ShiftBindingSource
        '
        Me.ShiftBindingSource.DataMember = "Turnos"
        Me.ShiftBindingSource.DataSource = Me.ShiftDataSet
        '
        'ShiftDataSet
        '
        Me.ShiftDataSet.DataSetName = "DsTurnos"
        Me.ShiftDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = true
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(57, 109)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShiftBindingSource, "Descripcion", true))
        Me.Descripcion.Location = New System.Drawing.Point(141, 104)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(450, 22)
        Me.Descripcion.TabIndex = 78
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(679, 282)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.DrawersGrid)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 247)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Cajones por turno"
        '
        'DrawersGrid
        '
        Me.DrawersGrid.ArribaAbajo = false
        Me.DrawersGrid.AsignarLayoutEdicion = true
        Me.DrawersGrid.AsignarLayoutLectura = false
        Me.DrawersGrid.BloquearEdicion = false
        Me.DrawersGrid.DataSource = Me.DrawerBindingSource
        appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.DrawersGrid.DisplayLayout.Appearance = appearance14
        UltraGridColumn40.Header.VisiblePosition = 0
        UltraGridColumn40.Width = 8
        UltraGridColumn41.Header.VisiblePosition = 1
        UltraGridColumn41.Width = 8
        UltraGridColumn42.Header.VisiblePosition = 2
        UltraGridColumn43.Header.VisiblePosition = 3
        UltraGridColumn44.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.DrawersGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.DrawersGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.DrawersGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(216,Byte),Integer), CType(CType(138,Byte),Integer))
        appearance15.ForeColor = System.Drawing.Color.Black
        Me.DrawersGrid.DisplayLayout.Override.ActiveRowAppearance = appearance15
        appearance16.BackColor = System.Drawing.Color.White
        appearance16.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.DrawersGrid.DisplayLayout.Override.FixedRowAppearance = appearance16
        appearance17.BackColor = System.Drawing.Color.White
        appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(197,Byte),Integer))
        appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.DrawersGrid.DisplayLayout.Override.HeaderAppearance = appearance17
        appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(199,Byte),Integer))
        Me.DrawersGrid.DisplayLayout.Override.RowAlternateAppearance = appearance18
        appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.DrawersGrid.DisplayLayout.Override.RowAppearance = appearance19
        appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.DrawersGrid.DisplayLayout.Override.RowSelectorAppearance = appearance20
        appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        scrollBarLook1.Appearance = appearance21
        appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(212,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(197,Byte),Integer))
        scrollBarLook1.ThumbAppearance = appearance22
        appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(230,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(230,Byte),Integer))
        scrollBarLook1.TrackAppearance = appearance23
        Me.DrawersGrid.DisplayLayout.ScrollBarLook = scrollBarLook1
        Me.DrawersGrid.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DrawersGrid.Location = New System.Drawing.Point(20, 30)
        Me.DrawersGrid.Name = "TurnosCajonTerminales"
        Me.DrawersGrid.Size = New System.Drawing.Size(604, 199)
        Me.DrawersGrid.TabIndex = 0
        '
        'DrawerBindingSource
        '
        Me.DrawerBindingSource.DataMember = "FK_Turnos_CajonTerminales_Turnos"
        Me.DrawerBindingSource.DataSource = Me.ShiftBindingSource
        '
        'MainTabControl
        '
        appearance24.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = appearance24
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        appearance25.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance25.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance25.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = appearance25
        appearance26.BackColor = System.Drawing.Color.White
        appearance26.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        appearance26.BorderAlpha = Infragistics.Win.Alpha.Transparent
        appearance26.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance26.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        appearance26.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = appearance26
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl2)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(683, 308)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Cajones"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.MainTabControl.TabStop = false
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(679, 282)
        '
        'ShiftForm
        '
        Me.ClientSize = New System.Drawing.Size(705, 369)
        Me.Name = "FormTurnos"
        Me.PanelPpal.ResumeLayout(false)
        Me.UltraTabPageControl1.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.Codigo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ShiftBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ShiftDataSet,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Descripcion,System.ComponentModel.ISupportInitialize).EndInit
        Me.UltraTabPageControl2.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        CType(Me.DrawersGrid,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DrawerBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.MainTabControl,System.ComponentModel.ISupportInitialize).EndInit
        Me.MainTabControl.ResumeLayout(false)
        Me.ResumeLayout(false)

    End Sub
#End Region
    Friend WithEvents ShiftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrawerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShiftDataSet As CapaDatos.DsTurnos
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DrawersGrid As CapaUtil.TellaNoGrid
End Class
