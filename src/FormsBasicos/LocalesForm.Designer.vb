<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LocalesForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Identificacion_Local_Jalsavelnda = New CapaUtil.TellaNoEditorTexto()
        Me.LocalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocalesDataSet = New CapaDatos.DsLocales()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Numero_Identificacion_Local = New CapaUtil.TellaNoEditorTexto()
        Me.Descripcion = New CapaUtil.TellaNoEditorTexto()
        Me.CodigoBuscar = New CapaUtil.TellaNoBotonBuscador()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Codigo = New CapaUtil.TellaNoEditorNumerico()
        Me.LblDescripcion = New System.Windows.Forms.Label()
        Me.LblNumeroIdentificacionLocal = New System.Windows.Forms.Label()
        Me.MainTabControl = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.PanelPpal.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Identificacion_Local_Jalsavelnda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numero_Identificacion_Local, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.MainTabControl)
        Me.PanelPpal.Size = New System.Drawing.Size(717, 285)
        Me.PanelPpal.Controls.SetChildIndex(Me.MainTabControl, 0)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(700, 204)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Identificacion_Local_Jalsavelnda)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Numero_Identificacion_Local)
        Me.GroupBox2.Controls.Add(Me.Descripcion)
        Me.GroupBox2.Controls.Add(Me.CodigoBuscar)
        Me.GroupBox2.Controls.Add(Me.LblCodigo)
        Me.GroupBox2.Controls.Add(Me.Codigo)
        Me.GroupBox2.Controls.Add(Me.LblDescripcion)
        Me.GroupBox2.Controls.Add(Me.LblNumeroIdentificacionLocal)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(684, 196)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Identificacion_Local_Jalsavelnda
        '
        Me.Identificacion_Local_Jalsavelnda.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocalesBindingSource, "Identificacion_Local_Jalsavelnda", True))
        Me.Identificacion_Local_Jalsavelnda.Location = New System.Drawing.Point(237, 127)
        Me.Identificacion_Local_Jalsavelnda.Name = "Identificacion_Local_Jalsavelnda"
        Me.Identificacion_Local_Jalsavelnda.Size = New System.Drawing.Size(100, 22)
        Me.Identificacion_Local_Jalsavelnda.TabIndex = 86
        '
        'LocalesBindingSource
        '
        Me.LocalesBindingSource.DataMember = "Locales"
        Me.LocalesBindingSource.DataSource = Me.LocalesDataSet
        '
        'LocalesDataSet
        '
        Me.LocalesDataSet.DataSetName = "DsLocales"
        Me.LocalesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 15)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Identificación Local Jalsavelnda"
        '
        'Numero_Identificacion_Local
        '
        Me.Numero_Identificacion_Local.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocalesBindingSource, "Numero_Identificacion_Local", True))
        Me.Numero_Identificacion_Local.Location = New System.Drawing.Point(236, 100)
        Me.Numero_Identificacion_Local.Name = "Numero_Identificacion_Local"
        Me.Numero_Identificacion_Local.Size = New System.Drawing.Size(100, 22)
        Me.Numero_Identificacion_Local.TabIndex = 84
        '
        'Descripcion
        '
        Me.Descripcion.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocalesBindingSource, "Descripcion", True))
        Me.Descripcion.Location = New System.Drawing.Point(236, 74)
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.Size = New System.Drawing.Size(428, 22)
        Me.Descripcion.TabIndex = 83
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
        Me.CodigoBuscar.Location = New System.Drawing.Point(295, 48)
        Me.CodigoBuscar.Name = "CodigoBuscar"
        Me.CodigoBuscar.Size = New System.Drawing.Size(35, 22)
        Me.CodigoBuscar.TabIndex = 82
        Me.CodigoBuscar.TabStop = False
        Me.CodigoBuscar.Text = "..."
        Me.CodigoBuscar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CodigoBuscar.UseVisualStyleBackColor = True
        '
        'LblCodigo
        '
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(20, 52)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(46, 15)
        Me.LblCodigo.TabIndex = 78
        Me.LblCodigo.Text = "Código"
        '
        'Codigo
        '
        Me.Codigo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocalesBindingSource, "Codigo", True))
        Me.Codigo.Location = New System.Drawing.Point(236, 48)
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Size = New System.Drawing.Size(53, 22)
        Me.Codigo.TabIndex = 79
        Me.Codigo.Value = Nothing
        '
        'LblDescripcion
        '
        Me.LblDescripcion.AutoSize = True
        Me.LblDescripcion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDescripcion.Location = New System.Drawing.Point(20, 78)
        Me.LblDescripcion.Name = "LblDescripcion"
        Me.LblDescripcion.Size = New System.Drawing.Size(75, 15)
        Me.LblDescripcion.TabIndex = 80
        Me.LblDescripcion.Text = "Descripción"
        '
        'LblNumeroIdentificacionLocal
        '
        Me.LblNumeroIdentificacionLocal.AutoSize = True
        Me.LblNumeroIdentificacionLocal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumeroIdentificacionLocal.Location = New System.Drawing.Point(20, 104)
        Me.LblNumeroIdentificacionLocal.Name = "LblNumero_Identificacion_Local"
        Me.LblNumeroIdentificacionLocal.Size = New System.Drawing.Size(182, 15)
        Me.LblNumeroIdentificacionLocal.TabIndex = 81
        Me.LblNumeroIdentificacionLocal.Text = "Número de Identificación Local"
        '
        'MainTabControl
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.MainTabControl.ActiveTabAppearance = Appearance1
        Me.MainTabControl.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.Appearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainTabControl.ClientAreaAppearance = Appearance3
        Me.MainTabControl.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.MainTabControl.Controls.Add(Me.UltraTabPageControl1)
        Me.MainTabControl.Location = New System.Drawing.Point(7, 47)
        Me.MainTabControl.Name = "UltraTabControl1"
        Me.MainTabControl.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.MainTabControl.Size = New System.Drawing.Size(704, 230)
        Me.MainTabControl.TabIndex = 31
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Generales"
        Me.MainTabControl.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.MainTabControl.TabStop = False
        Me.MainTabControl.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(700, 204)
        '
        'LocalesForm
        '
        Me.ClientSize = New System.Drawing.Size(717, 285)
        Me.Name = "FormLocales"
        Me.PanelPpal.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Identificacion_Local_Jalsavelnda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numero_Identificacion_Local, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LocalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocalesDataSet As CapaDatos.DsLocales
    Friend WithEvents MainTabControl As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Numero_Identificacion_Local As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Descripcion As CapaUtil.TellaNoEditorTexto
    Friend WithEvents CodigoBuscar As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Codigo As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblDescripcion As System.Windows.Forms.Label
    Friend WithEvents LblNumeroIdentificacionLocal As System.Windows.Forms.Label
    Friend WithEvents Identificacion_Local_Jalsavelnda As CapaUtil.TellaNoEditorTexto
    Friend WithEvents Label1 As Label
End Class
