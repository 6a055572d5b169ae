<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipoAlbaranCompraForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.GeneralTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.TipoAlbaranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipoAlbaranDataSet = New CapaDatos_Stocks.DsTipoAlbaranCompra()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.TabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.GeneralTabPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAlbaranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAlbaranDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(705, 251)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'GeneralTabPage
        '
        Me.GeneralTabPage.Controls.Add(Me.GroupBox2)
        Me.GeneralTabPage.Location = New System.Drawing.Point(1, 23)
        Me.GeneralTabPage.Name = "UltraTabPageControl1"
        Me.GeneralTabPage.Size = New System.Drawing.Size(677, 166)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(636, 119)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(251, 35)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 20)
        Me.CodigoBuscar.TabIndex = 80
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(69, 38)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 14)
        Me.LblCodigo.TabIndex = 0
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TipoAlbaranBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(162, 35)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(83, 22)
        Me.Codigo.TabIndex = 1
        Me.Codigo.Value = Nothing
        '
        'TipoAlbaranBindingSource
        '
        Me.TipoAlbaranBindingSource.DataMember = "TipoAlbaranCompra"
        Me.TipoAlbaranBindingSource.DataSource = Me.TipoAlbaranDataSet
        '
        'TipoAlbaranDataSet
        '
        Me.TipoAlbaranDataSet.DataSetName = "DsTipoAlbaranCompra"
        Me.TipoAlbaranDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(69, 64)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(72, 14)
        Me.LblDescripcion.TabIndex = 2
        Me.LblDescripcion.Text = "Descripción"
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TipoAlbaranBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(162, 61)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(407, 22)
        Me.Descripcion.TabIndex = 3
        '
        'TabControl
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance4
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance5.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance5.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance5.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.Appearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ForegroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance6.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.TabControl.ClientAreaAppearance = Appearance6
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.GeneralTabPage)
        Me.TabControl.Location = New System.Drawing.Point(12, 44)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(681, 192)
        Me.TabControl.TabIndex = 32
        UltraTab1.TabPage = Me.GeneralTabPage
        UltraTab1.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(677, 166)
        '
        'TipoAlbaranCompraForm
        '
        Me.ClientSize = New System.Drawing.Size(705, 251)
        Me.Name = "FormTipoAlbaranCompra"
        Me.PanelPpal.ResumeLayout(False)
        Me.GeneralTabPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAlbaranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAlbaranDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents GeneralTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TipoAlbaranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoAlbaranDataSet As CapaDatos_Stocks.DsTipoAlbaranCompra
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
End Class
