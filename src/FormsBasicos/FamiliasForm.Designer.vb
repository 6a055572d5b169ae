<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamiliasForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Familia_ZensalixAlimentacio = New CapaUtil.TellaNoEditorNumerico
        Me.FamiliasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFamilias = New CapaDatos_Stocks.DsFamilias
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador
        Me.LblCodigo = New System.Windows.Forms.Label
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico
        Me.LblDescripcion = New System.Windows.Forms.Label
        Me.TabControl = New CapaUtil.TellaNoPestanya
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Familia_ZensalixAlimentacio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamiliasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(664, 285)
        Me.PanelPpal.Controls.SetChildIndex(Me.TabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(647, 207)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Familia_ZensalixAlimentacio)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(633, 199)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 126)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 15)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Código Familia Zensalix Alimentació"
        Me.Label1.Visible = False
        '
        'Familia_ZensalixAlimentacio
        '
        Me.Familia_ZensalixAlimentacio.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FamiliasBindingSource, "Familia_ZensalixAlimentacio", True))
        Me.Familia_ZensalixAlimentacio.Location = New System.Drawing.Point(267, 122)
        Me.Familia_ZensalixAlimentacio.Name = "Familia_ZensalixAlimentacio"
        Me.Familia_ZensalixAlimentacio.Size = New System.Drawing.Size(82, 22)
        Me.Familia_ZensalixAlimentacio.TabIndex = 80
        Me.Familia_ZensalixAlimentacio.Value = Nothing
        Me.Familia_ZensalixAlimentacio.Visible = False
        '
        'FamiliasBindingSource
        '
        Me.FamiliasBindingSource.DataMember = "Familias"
        Me.FamiliasBindingSource.DataSource = Me.DsFamilias
        '
        'DsFamilias
        '
        Me.DsFamilias.DataSetName = "DsFamilias"
        Me.DsFamilias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FamiliasBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(121, 86)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(472, 22)
        Me.Descripcion.TabIndex = 79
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(183, 55)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 78
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(40, 59)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 75
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FamiliasBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(121, 55)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(56, 22)
        Me.Codigo.TabIndex = 76
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(40, 90)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 77
        Me.LblDescripcion.Text = "Descripción"
        '
        'TabControl
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Me.TabControl.ActiveTabAppearance = Appearance7
        Me.TabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.TabControl.ClientAreaAppearance = Appearance9
        Me.TabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControl.Location = New System.Drawing.Point(7, 46)
        Me.TabControl.Name = "UltraTabControl1"
        Me.TabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControl.Size = New System.Drawing.Size(651, 233)
        Me.TabControl.TabIndex = 31
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Datos Generales"
        Me.TabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2})
        Me.TabControl.TabStop = False
        Me.TabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(647, 207)
        '
        'FormFamilias
        '
        Me.ClientSize = New System.Drawing.Size(664, 285)
        Me.Name = "FormFamilias"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Familia_ZensalixAlimentacio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamiliasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFamilias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FamiliasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFamilias As CapaDatos_Stocks.DsFamilias
    Friend WithEvents TabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Familia_ZensalixAlimentacio As CapaUtil.TellaNoEditorNumerico
End Class
